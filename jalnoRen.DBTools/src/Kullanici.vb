Imports System.Data.OleDb
Public Class Kullanici
    ''' <summary>
    ''' One shared connection serves both methods, and each opens and closes it, so calls must not
    ''' overlap.
    ''' </summary>
    Public Shared cn As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
    ''' <summary>
    ''' Returns the matching active user's IND as text, "0" when nothing matches, or "0 - " plus the
    ''' error message; on a match it also stores IND in OleHelper.UserIND.
    ''' </summary>
    Public Shared Function GirisYap(ByVal KULLANICIADI As String, ByVal SIFRE As String) As String
        Dim GELEN_KULLANICIIND As String
        GELEN_KULLANICIIND = "0"
        Try
            cn.Open()
            Dim Cmd As New OleDbCommand
            Cmd.Connection = cn
            Cmd.CommandText = "SELECT * FROM TBLUSERS WHERE KULLANICI_ADI = ? AND SIFRE = ? AND DURUM = 'Aktif'"
            Cmd.Parameters.AddWithValue("@KULLANICI_ADI", If(KULLANICIADI, ""))
            Cmd.Parameters.AddWithValue("@SIFRE", If(SIFRE, ""))
            Dim DR As OleDbDataReader
            DR = Cmd.ExecuteReader
            ' If several rows match, the last row read wins.
            Do While DR.Read
                GELEN_KULLANICIIND = DR("IND").ToString
                OleHelper.UserIND = GELEN_KULLANICIIND.ToString
            Loop
            cn.Close()

        Catch ex As Exception
            GELEN_KULLANICIIND = "0 - Veritabanı Bağlantısı Hatası" & ex.Message.ToString
        Finally
            cn.Close()
        End Try
        Return GELEN_KULLANICIIND
    End Function
    ''' <summary>
    ''' Follows the user's YETKIIND through TBLYETKISABLONU to TBLYETKILER rows; an inactive or
    ''' unknown user gives an empty table, and errors are rethrown after the connection closes.
    ''' </summary>
    Public Shared Function YetkiKontrol(ByVal KULLANICIIND As Integer) As System.Data.DataTable
        Dim GELEN_KULLANICIIND As String
        GELEN_KULLANICIIND = "0"
        Try

            cn.Open()
            Dim Cmd As New OleDbCommand
            Cmd.Connection = cn
            Cmd.CommandText = "SELECT * FROM TBLYETKILER WHERE IND IN (select IND from TBLYETKISABLONU WHERE IND IN (SELECT YETKIIND FROM TBLUSERS WHERE IND = ? AND DURUM = 'Aktif'))"
            Cmd.Parameters.AddWithValue("@IND", CStr(KULLANICIIND))
            Dim da As New OleDb.OleDbDataAdapter(Cmd)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Names the table "Sonuclar" for whatever code consumes it by name.
            dt.TableName = "Sonuclar"
            cn.Close()
            Return dt

        Catch ex As Exception
            Throw ex
        Finally
            cn.Close()
        End Try
    End Function

End Class
