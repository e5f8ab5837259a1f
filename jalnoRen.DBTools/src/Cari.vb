' Two independent shared functions: YeniCariKart checks the required text and inserts one row into
' TBLCARI over an OleDb connection built from the UDL file named by DBTools.OleHelper.UDLFile,
' returning the new identity as text. CariEFaturaMukellefSorgula calls GetGibUserList on a
' HizliServiceClient with credentials in HTTP headers and flattens the reply into a one-row
' DataTable named Sonuclar. Neither passes the failures it catches on to the caller: the insert
' returns text beginning with "0 - ", and the lookup returns a table whose Sonuc column holds the
' error text. Each call opens and releases its own connection or client, so calls share no open
' resource.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports jalnoRen.DBTools.HizliService

Public Class Cari
    ''' <summary>
    ''' Shared field of this class. Each insert opens and closes its own connection built the same
    ''' way, and the Finally block below closes that one again if an error left it open.
    ''' </summary>
    Public Shared cn As OleDb.OleDbConnection = New OleDb.OleDbConnection("File Name = " & DBTools.OleHelper.UDLFile)

    ''' <summary>
    ''' Returns the inserted row's identity as text, or text starting with "0" on every failure
    ''' path, so callers must inspect the string rather than catch exceptions. Optional arguments
    ''' the caller leaves out take the literal defaults shown in the signature.
    ''' </summary>
    Public Shared Function YeniCariKart(ByVal CARITIPI As String,
                                        ByVal FIRMAKODU As String,
                                        ByVal FIRMAADI As String,
                                        ByVal SEHIR As String,
                                        ByVal ILCE As String,
                                       Optional ByVal YETKILI As String = "",
                                       Optional ByVal FATURAADRESI As String = "",
                                       Optional ByVal SEVKADRESI As String = "",
                                       Optional ByVal VERGIDAIRESI As String = "BİREYSEL",
                                       Optional ByVal VERGINO As String = "11111111111",
                                       Optional ByVal TELEFON1 As String = "",
                                       Optional ByVal TELEFON2 As String = "",
                                       Optional ByVal GSM As String = "",
                                       Optional ByVal FAKS As String = "",
                                       Optional ByVal EMAIL As String = "",
                                       Optional ByVal WEBSITE As String = "",
                                       Optional ByVal PARABIRIMI As String = "TL",
                                       Optional ByVal OK1 As String = "",
                                       Optional ByVal OK2 As String = "",
                                       Optional ByVal OK3 As String = "",
                                       Optional ByVal ACIKLAMA As String = "",
                                       Optional ByVal ULKE As String = "TÜRKİYE") As String

        Dim CARIID As String = "0"
        ' This local connection shadows the shared field inside the method, so each call and each
        ' concurrent caller works with its own connection object.
        Dim cn As New OleDb.OleDbConnection("File Name = " & DBTools.OleHelper.UDLFile)
        Try
            Try
                ' An empty ILCE takes the value of SEHIR before validation. For example, SEHIR =
                ' "Ankara" with ILCE = "" stores Ankara in both columns, so an empty ILCE on its
                ' own never fails the check below.
                If ILCE = "" Then ILCE = SEHIR
            Catch ex As Exception

            End Try

            Dim cmd As New OleDb.OleDbCommand
            ' In Visual Basic a Nothing string compares equal to "", so passing Nothing for any of
            ' these required arguments also produces the message below and no database work is
            ' done.
            If CARITIPI = "" Or SEHIR = "" Or ILCE = "" Or FIRMAKODU = "" Or FIRMAADI = "" Then
                ' The message begins with "0 - ", the same prefix as the database-error text, so
                ' every failure result has one shape.
                CARIID = "0 - Lütfen Zorunlu Alanları Doldurup Tekrar Deneyiniz!" & vbCrLf &
                         "CARITIPI : MÜŞTERİ, SATICI, BAYİ" & vbCrLf &
                         "FIRMAKODU, FIRMAADI, SEHIR ve ILCE alanları zorunludur!"
            Else
                ' Placeholders are positional: there are 31 question marks in column order,
                ' matched by the 31 AddWithValue calls below in the same order. The names given to
                ' AddWithValue play no part in the matching, so adding or moving a column means
                ' editing both lists at the same position. TSN, MERSISNO and PERSONEL get empty
                ' text, concatenating False writes the literal text False into UYAR and IZINVERME,
                ' DURUM gets 'Aktif' and CREDATE gets the server's GETDATE().
                Dim sorgu = "insert into TBLCARI " &
                            "(ULKE,FIRMATIPI,FIRMAKODU,FIRMAUNVANI,YETKILI," &
                            "FATURAADRESI,SEVKADRESI,VERGIDAIRESI,VERGINO,TSN,MERSISNO," &
                            "TELEFON1,FAKS,EPOSTA,WEBSITE,SERMAYE,TELEFON2,SEHIR,ILCE," &
                            "GSM,ACIKLAMA,ACIKHESAPLIMITI,TEMINATLIHESAPLIMITI,UYAR," &
                            "IZINVERME,OPSIYON,ISK1,ISK2,ISK3,PARABIRIMI,GECIKMEFAIZI," &
                            "PERSONEL,OK1,OK2,OK3,DURUM,CREDATE,CREUSER) VALUES (?,?,?,?,?," &
                            "?,?,?,?,'',''," &
                            "?,?,?,?,?,?,?,?," &
                            "?,?,?,?,'" & False & "'," &
                            "'" & False & "',?,?,?,?,?,?," &
                            "'',?,?,?,'Aktif',GETDATE(),?); SELECT SCOPE_IDENTITY()"

                ' The batch ends with SELECT SCOPE_IDENTITY(), and its value is what ExecuteScalar
                ' below takes as the result.
                Dim cmd1 As New OleDb.OleDbCommand(sorgu, cn)
                cmd1.Parameters.AddWithValue("ULKE", ULKE)
                cmd1.Parameters.AddWithValue("FIRMATIPI", CARITIPI)
                cmd1.Parameters.AddWithValue("FIRMAKODU", FIRMAKODU)
                cmd1.Parameters.AddWithValue("FIRMAUNVANI", FIRMAADI)
                ' If(x, "") turns a Nothing argument into empty text. The required arguments skip
                ' this step because the validation above has already rejected Nothing for them.
                cmd1.Parameters.AddWithValue("YETKILI", If(YETKILI, ""))
                cmd1.Parameters.AddWithValue("FATURAADRESI", If(FATURAADRESI, ""))
                cmd1.Parameters.AddWithValue("SEVKADRESI", If(SEVKADRESI, ""))
                cmd1.Parameters.AddWithValue("VERGIDAIRESI", If(VERGIDAIRESI, ""))
                cmd1.Parameters.AddWithValue("VERGINO", If(VERGINO, ""))
                cmd1.Parameters.AddWithValue("TELEFON1", If(TELEFON1, ""))
                cmd1.Parameters.AddWithValue("FAKS", If(FAKS, ""))
                cmd1.Parameters.AddWithValue("EPOSTA", If(EMAIL, ""))
                cmd1.Parameters.AddWithValue("WEBSITE", If(WEBSITE, ""))
                ' SERMAYE and the other numeric columns below always receive Decimal zero, never a
                ' value from the caller.
                cmd1.Parameters.AddWithValue("SERMAYE", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("TELEFON2", If(TELEFON2, ""))
                cmd1.Parameters.AddWithValue("SEHIR", SEHIR)
                cmd1.Parameters.AddWithValue("ILCE", ILCE)
                cmd1.Parameters.AddWithValue("GSM", If(GSM, ""))
                cmd1.Parameters.AddWithValue("ACIKLAMA", If(ACIKLAMA, ""))
                cmd1.Parameters.AddWithValue("ACIKHESAPLIMITI", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("TEMINATLIHESAPLIMITI", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("ISK1", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("ISK2", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("ISK3", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("PARABIRIMI", If(PARABIRIMI, ""))
                cmd1.Parameters.AddWithValue("GECIKMEFAIZI", Convert.ToDecimal(0))
                cmd1.Parameters.AddWithValue("OK1", If(OK1, ""))
                cmd1.Parameters.AddWithValue("OK2", If(OK2, ""))
                cmd1.Parameters.AddWithValue("OK3", If(OK3, ""))
                ' The creating user comes from DBTools.OleHelper.UserName and becomes empty text
                ' when that is Nothing.
                cmd1.Parameters.AddWithValue("CREUSER", If(DBTools.OleHelper.UserName, ""))
                ' The connection is opened only after every parameter is bound, so it stays open
                ' just for the single ExecuteScalar.
                cn.Open()
                cmd1.CommandText = sorgu
                ' ExecuteScalar returns an Object, which is implicitly converted to String for the
                ' return value.
                CARIID = cmd1.ExecuteScalar
                cn.Close()
            End If
        Catch ex As Exception
            ' Failures while opening or executing end up here: the provider's message is appended
            ' after the "0 - " prefix and nothing is rethrown.
            CARIID = "0 - Veritabanı Hatası Oluştu - " & ex.Message.ToString()
        Finally
            ' Runs on every path and closes the connection when an exception struck between Open
            ' and the Close above.
            If cn.State <> ConnectionState.Closed Then cn.Close()
        End Try
        Return CARIID

    End Function

    ''' <summary>
    ''' TIP and VERGINO go straight to GetGibUserList, and PK decides whether "PK" or "GB" is sent
    ''' as the second argument. The result's TableName is Sonuclar in both the success and the
    ''' failure branch: on success it has five string columns and one row, and on a caught failure
    ''' it has only the Sonuc column.
    ''' </summary>
    Public Shared Function CariEFaturaMukellefSorgula(ByVal username As String, ByVal password As String, ByVal TIP As Integer, ByVal PK As Boolean, ByVal VERGINO As String) As DataTable
        ' Declared before Try so that Finally can release the client even when construction or the
        ' call fails.
        Dim hizlibsr As HizliService.HizliServiceClient = Nothing
        Try
            hizlibsr = New HizliService.HizliServiceClient()
            ' The scope makes OperationContext.Current belong to this client's channel, so the
            ' HTTP request property set below applies only to calls made inside this Using block.
            ' The call must therefore stay inside it.
            Using (New OperationContextScope(CType(hizlibsr.InnerChannel, IContextChannel)))
                Dim httpRequestProperty As New HttpRequestMessageProperty()
                ' The credentials travel as HTTP headers named username and password on this
                ' request.
                httpRequestProperty.Headers.Add("username", username)
                httpRequestProperty.Headers.Add("password", password)
                Dim messageProperties As OperationContext = OperationContext.Current
                messageProperties.OutgoingMessageProperties(HttpRequestMessageProperty.Name) = httpRequestProperty

                ' RESULT is typed Object, so every member read below is late-bound and resolved by
                ' name at run time.
                Dim RESULT As Object
                If PK Then
                    RESULT = hizlibsr.GetGibUserList(TIP, "PK", VERGINO)
                Else
                    RESULT = hizlibsr.GetGibUserList(TIP, "GB", VERGINO)
                End If

                Dim DT As New DataTable
                DT.Columns.Add("Sonuc", GetType(String))
                DT.Columns.Add("FirmaAdi", GetType(String))
                DT.Columns.Add("Tip", GetType(String))
                DT.Columns.Add("VergiNo", GetType(String))
                DT.Columns.Add("Alias", GetType(String))
                Dim FirmaAdi, TipDegeri, VergiNoDegeri, Alias1 As String
                ' These are the fallback values kept when a read fails: empty text everywhere
                ' except VergiNoDegeri, which starts as the VERGINO argument.
                FirmaAdi = "" : TipDegeri = "" : VergiNoDegeri = VERGINO : Alias1 = ""
                ' Each field is read from only the first entry of gibUserLists, each inside its
                ' own Try. A missing list, an empty array or a Nothing property therefore resets
                ' just that field to its fallback instead of dropping the row. For example, an
                ' empty list yields FirmaAdi "", TipDegeri "", VergiNoDegeri = VERGINO and Alias1
                ' "".
                Try
                    FirmaAdi = RESULT.gibUserLists(0).Title.ToString
                Catch ex As Exception
                    FirmaAdi = ""
                End Try
                Try
                    TipDegeri = RESULT.gibUserLists(0).Type.ToString
                Catch ex As Exception
                    TipDegeri = ""
                End Try
                Try
                    VergiNoDegeri = RESULT.gibUserLists(0).Identifier.ToString
                Catch ex As Exception
                    VergiNoDegeri = VERGINO
                End Try
                Try
                    Alias1 = RESULT.gibUserLists(0).Alias.ToString
                Catch ex As Exception
                    Alias1 = ""
                End Try
                Try
                    ' Values follow the order of the Columns.Add calls, with RESULT.Message in
                    ' Sonuc.
                    DT.Rows.Add(RESULT.Message.ToString, FirmaAdi, TipDegeri, VergiNoDegeri, Alias1)
                Catch ex As Exception
                    DT.Rows.Add(RESULT.Message.ToString, "", "", "", "")
                End Try
                DT.TableName = "Sonuclar"
                Return DT
            End Using
        Catch ex As Exception
            ' Any exception from building the client, making the call or reading Message ends up
            ' here. This table has only the Sonuc column, holding a fixed prefix followed by the
            ' exception text.
            Dim DT As New DataTable
            DT.Columns.Add("Sonuc", GetType(String))
            DT.Rows.Add("Portala Bağlantı Başarısız!" & vbCrLf & vbCrLf & ex.Message.ToString)
            DT.TableName = "Sonuclar"
            Return DT
        Finally
            If hizlibsr IsNot Nothing Then
                ' A faulted channel cannot be closed gracefully, so it is aborted. A Close that
                ' throws also falls back to Abort, which keeps release errors from replacing the
                ' table already being returned.
                If hizlibsr.State = CommunicationState.Faulted Then
                    hizlibsr.Abort()
                Else
                    Try
                        hizlibsr.Close()
                    Catch ex As Exception
                        hizlibsr.Abort()
                    End Try
                End If
            End If
        End Try
    End Function
End Class
