''' <summary>
''' Runs SQL on the Firebird database named by Ayarlar.ini (Dosya, User, Pass) through the Firebird
''' server on localhost.
''' </summary>
Public Class firebirdHelper
    ''' <summary>
    ''' Answers the first column of the first row (Nothing for DDL or no rows).
    ''' </summary>
    Public Shared Function getDataValue(sql As String) As Object
        Dim ayarDosyasi As New iniDosyasi(Application.StartupPath.ToString + "\Ayarlar.ini")
        Dim baglanti As New FirebirdSql.Data.FirebirdClient.FbConnectionStringBuilder()
        baglanti.DataSource = "localhost"
        baglanti.Database = ayarDosyasi.ReadValue("VeriAyarlari", "Dosya")
        baglanti.UserID = ayarDosyasi.ReadValue("VeriAyarlari", "User")
        baglanti.Password = ayarDosyasi.ReadValue("VeriAyarlari", "Pass")
        baglanti.Charset = "UTF8"
        Using cn As New FirebirdSql.Data.FirebirdClient.FbConnection(baglanti.ToString), cmd As New FirebirdSql.Data.FirebirdClient.FbCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Class
