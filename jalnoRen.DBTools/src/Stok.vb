' Creates a stock card in two steps: a TBLSTOK row, then its default unit and price row in
' TBLSTOKBIRIM, keyed by the first row's identity. Both inserts use the shared connection cn,
' whose string is fixed from OleHelper.UDLFile when Stok is first touched, so UDLFile must already
' be set by then. The result is the new identity as text on success, or a message starting with "0
' - " on any failure.
Imports System.Data.OleDb

Public Class Stok
    ''' <summary>
    ''' Shared by every call. YeniStokKart opens it around each insert, and Finally closes it if an
    ''' exception left it open.
    ''' </summary>
    Public Shared cn As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)

    Public Shared Function YeniStokKart(STOKTIPI As String, STOKKODU As String, MALINCINSI As String, Optional BARKOD As String = "", Optional ALISFIYATI As Decimal = 0D, Optional ALISFIYATIPB As String = "TL", Optional ALISKDV As Decimal = 0, Optional SATISKDV As Decimal = 0, Optional KDVDAHIL As Boolean = False,
                                        Optional SATISFIYATI1 As Decimal = 0D, Optional SATISFIYATI1PB As String = "TL",
                                        Optional SATISFIYATI2 As Decimal = 0D, Optional SATISFIYATI2PB As String = "TL",
                                        Optional SATISFIYATI3 As Decimal = 0D, Optional SATISFIYATI3PB As String = "TL",
                                        Optional CARPAN As Decimal = 1D, Optional BIRIMADI As String = "ADET", Optional FIYATADI As String = "Ana Birim",
                                        Optional KOD1 As String = "", Optional KOD2 As String = "", Optional KOD3 As String = "", Optional KOD4 As String = "", Optional KOD5 As String = "", Optional MARKA As String = "", Optional ACIKLAMA As String = "", Optional ETICARETURUNU As Boolean = False) As String
        ' Callers tell failure from success by the leading "0 - ", which every error path writes.
        ' Success replaces this with the new identity.
        Dim Sonuc As String = "0"


        ' Only these numeric codes are mapped to names. For example, "3" becomes "Hizmet", while
        ' "Hizmet" itself or an unknown code such as "5" is stored unchanged.
        If STOKTIPI = "0" Then
            STOKTIPI = "Ticari Mal"
        ElseIf STOKTIPI = "3" Then
            STOKTIPI = "Hizmet"
        ElseIf STOKTIPI = "19" Then
            STOKTIPI = "Mamül"
        ElseIf STOKTIPI = "21" Then
            STOKTIPI = "Yarı Mamül"
        ElseIf STOKTIPI = "18" Then
            STOKTIPI = "Hammadde"
        ElseIf STOKTIPI = "7" Then
            STOKTIPI = "Seri Stok"
        ElseIf STOKTIPI = "8" Then
            STOKTIPI = "Seri Detay"
        ElseIf STOKTIPI = "9" Then
            STOKTIPI = "Grup Stok"
        End If

        Try
            Dim cm As New OleDbCommand
            ' This check runs after the mapping, so only a blank type, code or name is rejected
            ' here.
            If STOKTIPI = "" Or STOKKODU = "" Or MALINCINSI = "" Then
                Sonuc = "0 - Lütfen Zorunlu Alanları Doldurup Tekrar Deneyiniz!" & vbCrLf & "STOKTIPI : Ticari Mal, Hizmet, Mamül, Yarı Mamül, Malzeme, Seri Stok, Seri Detay" & vbCrLf & "STOKKODU ve MALINCINSI alanları zorunludur!"
            Else

                Dim SayKod As Integer = 0
                ' The code is concatenated into the query, so single quotes are doubled. If the
                ' count query fails, SayKod stays 0 and the insert goes ahead without the
                ' duplicate check.
                Try
                    SayKod = Convert.ToInt32(OleHelper.GetDataValue("SELECT COUNT(IND) AS SAYI FROM TBLSTOK WHERE STOKKODU = '" + STOKKODU.Replace("'", "''") + "'"))
                Catch ex As Exception
                    SayKod = 0
                End Try

                If SayKod > 0 Then
                    Sonuc = "0 - Stok Kodu Daha Önce Kullanılmış Lütfen Farklı Bir Stok Kodu ile Yeniden Deneyiniz!"

                Else
                    ' ETICARETURUNU is spliced in as the text "True" or "False". The 16 ?
                    ' placeholders bind by position, so the AddWithValue calls below must keep the
                    ' column order. The trailing SELECT SCOPE_IDENTITY() makes ExecuteScalar
                    ' return the new IND.
                    Dim cmdInsert As String = "INSERT INTO TBLSTOK ([TERAZIMESAJNO],[URUNALTBASLIK],[STOKTIPI], [STOKKODU], [MALINCINSI], [OK1], [OK2], [OK3], [OK4], [OK5], [ACIKLAMA], [KDVDEPARTMANI], [OPSIYON], [RAFOMRU], [GARANTI], [TEMINSURESI], [PRIM], [SIPARISVERILMESIN], [SIPARISALINMASIN], [MARKA], [DURUM], [CREUSER], [CREDATE],[ETICARETURUNU],[ET_N11],[ET_GG],[ET_HB],[ET_EPTT]) VALUES ('','',?,?,?,?,?,?,?,?,?,'',?,?,?,?,?,0,0,?,'Aktif',?,SYSDATETIME(),'" & ETICARETURUNU & "',0,0,0,0); SELECT SCOPE_IDENTITY()"
                    Dim cmd As New OleDbCommand(cmdInsert, cn)
                    cmd.Parameters.AddWithValue("STOKTIPI", STOKTIPI)
                    cmd.Parameters.AddWithValue("STOKKODU", STOKKODU)
                    cmd.Parameters.AddWithValue("MALINCINSI", MALINCINSI)
                    cmd.Parameters.AddWithValue("OK1", If(KOD1, ""))
                    cmd.Parameters.AddWithValue("OK2", If(KOD2, ""))
                    cmd.Parameters.AddWithValue("OK3", If(KOD3, ""))
                    cmd.Parameters.AddWithValue("OK4", If(KOD4, ""))
                    cmd.Parameters.AddWithValue("OK5", If(KOD5, ""))
                    cmd.Parameters.AddWithValue("ACIKLAMA", If(ACIKLAMA, ""))
                    cmd.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(0))
                    cmd.Parameters.AddWithValue("RAFOMRU", Convert.ToDecimal(0))
                    cmd.Parameters.AddWithValue("GARANTI", Convert.ToDecimal(0))
                    cmd.Parameters.AddWithValue("TEMINSURESI", Convert.ToDecimal(0))
                    cmd.Parameters.AddWithValue("PRIM", Convert.ToDecimal(0))
                    cmd.Parameters.AddWithValue("MARKA", If(MARKA, ""))
                    cmd.Parameters.AddWithValue("CREUSER", If(OleHelper.UserName, ""))
                    cn.Open()
                    cmd.CommandText = cmdInsert
                    ' The numeric identity converts implicitly to String. For example, 42 becomes
                    ' "42", which is spliced into the second insert and returned on success.
                    Dim STOKIND As String = cmd.ExecuteScalar()
                    cn.Close()

                    Dim BARKODSTD As String = ""
                    ' The barcode standard is chosen by length. For example, "12345678" has 8
                    ' characters and gives Ean 8; 13 gives Ean 13, 10 gives UPC, and any other
                    ' length gives Code 128. A Nothing BARKOD compares equal to "" in VB, so it
                    ' also gets "[Hiçbiri]".
                    Try
                        If BARKOD = "" Then
                            BARKODSTD = "[Hiçbiri]"
                        ElseIf BARKOD.Length = 8 Then
                            BARKODSTD = "Ean 8"
                        ElseIf BARKOD.Length = 13 Then
                            BARKODSTD = "Ean 13"
                        ElseIf BARKOD.Length = 10 Then
                            BARKODSTD = "UPC"
                        Else
                            'CODE 128
                            BARKODSTD = "Code 128"

                        End If
                    Catch ex As Exception

                    End Try

                    ' The unit row is always written as the default (VARSAYILAN 'True') with
                    ' MALIYET 1. STOKIND and KDVDAHIL are spliced in as text, and the other 22
                    ' values bind by position in the order added below.
                    Dim cmdInsert2 As String = "INSERT INTO TBLSTOKBIRIM ([MALIYET],[FIYATADI],[STOKIND] ,[VARSAYILAN] ,[BIRIMADI], [CARPAN], [ALISFIYATI], [ALISFIYATIPB], [ALISKDV], [SATISKDV], [KDVDAHIL], [SATISFIYATI1], [SATISFIYATI2], [SATISFIYATI3], [SATISFIYATI1PB], [SATISFIYATI2PB], [SATISFIYATI3PB], [BARKODSTD], [BARKOD], [YUKSEKLIK], [EN], [BOY], [AGIRLIK], [ALAN], [HACIM]) VALUES (?,?,'" + STOKIND + "','True',?,?,?,?,?,?,'" & KDVDAHIL & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?); SELECT SCOPE_IDENTITY()"
                    Dim cmd2 As New OleDbCommand(cmdInsert2, cn)
                    cmd2.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(1))
                    cmd2.Parameters.AddWithValue("FIYATADI", If(FIYATADI, ""))
                    cmd2.Parameters.AddWithValue("BIRIMADI", If(BIRIMADI, ""))
                    cmd2.Parameters.AddWithValue("CARPAN", Convert.ToDecimal(CARPAN))
                    cmd2.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(ALISFIYATI))
                    cmd2.Parameters.AddWithValue("ALISFIYATIPB", If(ALISFIYATIPB, ""))
                    cmd2.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(ALISKDV))
                    cmd2.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(SATISKDV))
                    cmd2.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(SATISFIYATI1))
                    cmd2.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(SATISFIYATI2))
                    cmd2.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(SATISFIYATI3))
                    cmd2.Parameters.AddWithValue("SATISFIYATI1PB", If(SATISFIYATI1PB, ""))
                    cmd2.Parameters.AddWithValue("SATISFIYATI2PB", If(SATISFIYATI2PB, ""))
                    cmd2.Parameters.AddWithValue("SATISFIYATI3PB", If(SATISFIYATI3PB, ""))
                    cmd2.Parameters.AddWithValue("BARKODSTD", BARKODSTD)
                    cmd2.Parameters.AddWithValue("BARKOD", If(BARKOD, ""))
                    cmd2.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(0))
                    cmd2.Parameters.AddWithValue("EN", Convert.ToDecimal(0))
                    cmd2.Parameters.AddWithValue("BOY", Convert.ToDecimal(0))
                    cmd2.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(0))
                    cmd2.Parameters.AddWithValue("ALAN", Convert.ToDecimal(0))
                    cmd2.Parameters.AddWithValue("HACIM", Convert.ToDecimal(0))
                    ' The two inserts are separate commands outside any transaction. If this one
                    ' fails, the TBLSTOK row already inserted stays, and the caller still receives
                    ' an error message.
                    cn.Open()
                    cmd2.CommandText = cmdInsert2
                    Dim STOKBIRIMIND As String = cmd2.ExecuteScalar()
                    cn.Close()

                    Sonuc = STOKIND
                End If
            End If

        Catch ex As Exception
            ' Any exception, including one from opening cn, becomes a "0 - " message carrying the
            ' provider's text instead of propagating.
            Sonuc = "0 - Veritabanı Hatası Oluştu - " + ex.Message.ToString()
        Finally
            If cn.State <> ConnectionState.Closed Then cn.Close()
        End Try

        Return Sonuc
    End Function


End Class
