' Creates a new stock document on the form. YENIBELGE fills the form's lists and defaults, gives
' the document a series and number, inserts its header row and, for the listed invoice, dispatch
' and slip types, a zero-amount current-account movement, then returns the new header id.
' Numbering goes through NORMALBELGENOOLUSTUR, which leaves the number empty for e-invoiced sales
' invoices; EDONUSUMBELGENOOLUSTUR uses the branch's e-invoice, e-archive or e-dispatch series
' instead. Both number routines take the highest 13-character BELGESERINO of the series from the
' header table chosen by Belge.BelgeTipi_TABLO(Me.Text) and add one, or start at the current year
' followed by 000000001. The form caption (Me.Text) decides the document type throughout.
Imports System.Data.OleDb

Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, e.g. a'b becomes
    ''' a''b; Nothing gives an empty literal.
    ''' </summary>
    Private Function SQLMETIN(ByVal Deger As String) As String
        If Deger Is Nothing Then Return ""
        Return Deger.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Assigns an e-document series and number. Without the e-invoice flag, or with tax type G, it
    ''' only numbers a document that has no number yet, the normal way; otherwise it acts only when
    ''' the number or the series is empty.
    ''' </summary>
    Public Sub EDONUSUMBELGENOOLUSTUR()
        Dim BaglantiOleDB As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim EfaturaMi As Boolean = False
        ' A missing, null or non-boolean EFATURA value, or a failing query, counts as not
        ' e-invoicing.
        Try
            EfaturaMi = Convert.ToBoolean(OleHelper.GetDataValue("SELECT EFATURA FROM TBLFIRMA"))
        Catch ex As Exception
            EfaturaMi = False
        End Try

        ' Or evaluates both sides; either one sends the document to normal numbering, and an
        ' existing number is kept.
        If EfaturaMi = False Or txtVergiTipi.Text = "G" Then
            If txtBelgeNo.Text = "" Then
                NORMALBELGENOOLUSTUR()
            End If
        Else
            Try
                If txtBelgeNo.Text = "" Or txtBelgeSeri.Text = "" Then
                    ' Loads the branch's series into Belge; both the e-invoice and e-archive
                    ' series must be defined, even for a dispatch note.
                    Belge.BelgeSeriBilgileri(txtSube.Text)
                    If Belge.efaturaBELGESERI = "" Or Belge.earsivBELGESERI = "" Then
                        MessageBox.Show("Belge No Oluşturulamadı! Şube Tanımlarından Belge Seri Tanımı Yapılmamış.", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        If Me.Text.Contains("Satış Faturası") Then
                            ' Contains also matches the return variant of the caption. A customer
                            ' whose efaturaBELGETIPI is null counts as e-archive and gets the
                            ' branch's e-archive series; any other value gets the e-invoice
                            ' series.
                            If OleHelper.GetDataValue("SELECT TOP 1 ISNULL(efaturaBELGETIPI,'EARSIVFATURA') AS EFATURAMI FROM TBLCARI WHERE IND = '" & SQLMETIN(CARIIND.Text) & "'").ToString = "EARSIVFATURA" Then
                                txtBelgeSeri.Text = OleHelper.GetDataValue("select ISNULL(earsivBELGESERI,'') AS BELGESERI from TBLSUBELER WHERE SUBE = '" & SQLMETIN(txtSube.Text) & "'").ToString
                            Else
                                txtBelgeSeri.Text = OleHelper.GetDataValue("select ISNULL(efaturaBELGESERI,'') AS BELGESERI from TBLSUBELER WHERE SUBE = '" & SQLMETIN(txtSube.Text) & "'").ToString
                            End If
                        ElseIf Me.Text.Contains("Satış İrsaliyesi") Then
                            If Belge.eirsaliyeBELGESERI = "" Then
                                MessageBox.Show("Belge No Oluşturulamadı! Şube Tanımlarından Belge Seri Tanımı Yapılmamış.", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                ' Leaving here skips numbering, so the number box keeps what it
                                ' had.
                                Exit Sub
                            Else
                                txtBelgeSeri.Text = OleHelper.GetDataValue("select ISNULL(eirsaliyeBELGESERI,'') AS BELGESERI from TBLSUBELER WHERE SUBE = '" & SQLMETIN(txtSube.Text) & "'").ToString
                            End If
                        End If
                        ' Captions matching neither branch keep the series already in the box.
                        Try
                            BaglantiOleDB.Open()
                            ' Only 13-character numbers are considered, so for digit-only numbers
                            ' the descending text order equals numeric order, e.g. 1000000000010
                            ' sorts above 1000000000009; shorter or longer numbers never seed the
                            ' sequence.
                            Dim CMD As New OleDbCommand("SELECT TOP 1 * FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE BELGESERI = ? AND LEN(BELGESERINO) = 13 ORDER BY BELGESERINO DESC", BaglantiOleDB)
                            CMD.Parameters.AddWithValue("@BELGESERI", txtBelgeSeri.Text)
                            Dim DR As OleDbDataReader = CMD.ExecuteReader
                            While DR.Read
                                txtBelgeNo.Text = DR("BELGESERINO")
                                ' With a string operand, + converts the text to a number, so
                                ' 1000000000041 becomes 1000000000042 and is written back as text.
                                ' TOP 1 lets this loop run at most once.
                                txtBelgeNo.Text += 1
                            End While
                            BaglantiOleDB.Close()

                            ' An empty box means the series has no 13-character number yet; the
                            ' four-digit year plus nine digits keeps the new number at 13
                            ' characters. If no row matched but the box was already filled, the
                            ' old number stays.
                            If txtBelgeNo.Text = "" Then
                                txtBelgeNo.Text = Date.Now.ToString("yyyy") & "000000001"
                            Else

                            End If


                        Catch ex As Exception
                            BaglantiOleDB.Close()
                            MessageBox.Show(ex.Message)
                        End Try
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Gives the document its regular series and number. A sales invoice or its return under
    ''' e-invoicing, with a tax type other than G, is excluded and its number is cleared.
    ''' </summary>
    Public Sub NORMALBELGENOOLUSTUR()
        Dim BaglantiOleDB As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim EfaturaMi As Boolean = False
        Try
            EfaturaMi = Convert.ToBoolean(OleHelper.GetDataValue("SELECT EFATURA FROM TBLFIRMA"))
        Catch ex As Exception
            EfaturaMi = False
        End Try

        ' Here the caption must equal the text exactly, unlike the Contains checks elsewhere.
        If EfaturaMi = False Or txtVergiTipi.Text = "G" Or (Text <> "Satış Faturası" And Text <> "Satış Faturası (İade)") Then
            ' CARIIND must hold an integer; this conversion sits outside the Try, so a non-numeric
            ' customer id throws to the caller.
            txtBelgeSeri.Text = Belge.BELGESERIBUL(Me.Text, CType(CARIIND.Text, Integer), txtSube.Text)

            Try
                BaglantiOleDB.Open()
                Dim CMD As New OleDbCommand("SELECT TOP 1 * FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE BELGESERI = ? AND LEN(BELGESERINO) = 13 ORDER BY BELGESERINO DESC", BaglantiOleDB)
                CMD.Parameters.AddWithValue("@BELGESERI", txtBelgeSeri.Text)
                Dim DR As OleDbDataReader = CMD.ExecuteReader
                While DR.Read
                    txtBelgeNo.Text = DR("BELGESERINO")
                    txtBelgeNo.Text += 1
                End While
                BaglantiOleDB.Close()

                If txtBelgeNo.Text = "" Then
                    txtBelgeNo.Text = Date.Now.ToString("yyyy") & "000000001"
                Else

                End If


            Catch ex As Exception
                BaglantiOleDB.Close()
                MessageBox.Show(ex.Message)
            End Try

        Else
            txtBelgeNo.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Prepares a new document and returns the id of its inserted header. It reads the customer
    ''' first, then fills the list boxes, defaults, number and rows; the order matters because
    ''' numbering uses CARIIND and txtSube, and the insert uses every box set above.
    ''' </summary>
    Function YENIBELGE() As Integer

        Dim BaglantiOleDB As New OleDbConnection("File Name = " & OleHelper.UDLFile)

        Try
            ' The one connection is reused by every block below, so each block closes it on
            ' success and on failure before the next Open.
            BaglantiOleDB.Open()
            Dim cmd As New OleDbCommand("SELECT * FROM TBLCARI WHERE IND = ?", BaglantiOleDB)
            cmd.Parameters.AddWithValue("@IND", CARIIND.Text)
            Dim DR As OleDbDataReader = cmd.ExecuteReader()
            While DR.Read
                ' Code, name and the customer's three discount rates come from the row whose IND
                ' is CARIIND; no row leaves the boxes unchanged.
                txtCariKodu.Text = DR("FIRMAKODU")
                txtCariAdi.Text = DR("FIRMAUNVANI")

                CARIISK1.Text = DR("ISK1")
                CARIISK2.Text = DR("ISK2")
                CARIISK3.Text = DR("ISK3")

            End While
            BaglantiOleDB.Close()
        Catch ex As Exception
            BaglantiOleDB.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            BaglantiOleDB.Open()
            Dim cmd5 As New OleDbCommand("SELECT * FROM TBLDOVIZLER", BaglantiOleDB)
            Dim DR5 As OleDbDataReader = cmd5.ExecuteReader()
            While DR5.Read
                ' Items are added, not replaced, so the lists grow if this runs again on the same
                ' form.
                txtParaBirimi.Properties.Items.Add(DR5("DOVIZSEMBOLU"))
            End While
            BaglantiOleDB.Close()
        Catch ex As Exception
            BaglantiOleDB.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            BaglantiOleDB.Open()
            Dim cmd6 As New OleDbCommand("SELECT * FROM TBLSUBELER", BaglantiOleDB)
            Dim DR6 As OleDbDataReader = cmd6.ExecuteReader()
            While DR6.Read
                txtSube.Properties.Items.Add(DR6("SUBE"))
            End While
            BaglantiOleDB.Close()
        Catch ex As Exception
            BaglantiOleDB.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            BaglantiOleDB.Open()
            Dim cmd7 As New OleDbCommand("SELECT * FROM TBLPERSONEL", BaglantiOleDB)
            Dim DR7 As OleDbDataReader = cmd7.ExecuteReader()
            While DR7.Read
                txtPersonelAdi.Properties.Items.Add(DR7("ADSOYAD"))
            End While
            BaglantiOleDB.Close()
        Catch ex As Exception
            BaglantiOleDB.Close()
            MessageBox.Show(ex.Message)
        End Try
        Try
            BaglantiOleDB.Open()
            Dim cmd8 As New OleDbCommand("SELECT * FROM TBLBELGEOZELKOD1", BaglantiOleDB)
            Dim DR8 As OleDbDataReader = cmd8.ExecuteReader()
            While DR8.Read
                txtOK1.Properties.Items.Add(DR8("OZELKOD"))
            End While
            BaglantiOleDB.Close()
        Catch ex As Exception
            BaglantiOleDB.Close()
            MessageBox.Show(ex.Message)
        End Try
        Try
            BaglantiOleDB.Open()
            Dim cmd9 As New OleDbCommand("SELECT * FROM TBLBELGEOZELKOD2", BaglantiOleDB)
            Dim DR9 As OleDbDataReader = cmd9.ExecuteReader()
            While DR9.Read
                txtOK2.Properties.Items.Add(DR9("OZELKOD"))
            End While
            BaglantiOleDB.Close()
        Catch ex As Exception
            BaglantiOleDB.Close()
            MessageBox.Show(ex.Message)
        End Try
        Try
            BaglantiOleDB.Open()
            Dim cmd10 As New OleDbCommand("SELECT * FROM TBLBELGEOZELKOD3", BaglantiOleDB)
            Dim DR10 As OleDbDataReader = cmd10.ExecuteReader()
            While DR10.Read
                txtOK3.Properties.Items.Add(DR10("OZELKOD"))
            End While
            BaglantiOleDB.Close()
        Catch ex As Exception
            BaglantiOleDB.Close()
            MessageBox.Show(ex.Message)
        End Try

        ' The date is written as day.month.year; the insert parses it back with
        ' Convert.ToDateTime, so the current culture must read that form.
        Me.txtBelgeTarihi.Text = Date.Now.ToString("dd.MM.yyyy")


        Try
            ' EvrakTipi is set before the registry read, so it is Normal even when the read fails.
            txtEvrakTipi.Text = "Normal"
            ' Defaults come from HKCU\ILKDESK\BelgeAyarlari; a missing key or value throws in the
            ' chained calls and is swallowed, leaving currency and branch as they were, while the
            ' operation type falls back to Toptan.
            txtParaBirimi.Text = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("DEFPB").ToString
        Catch ex As Exception

        End Try
        Try
            txtSube.Text = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("DEFSUBE").ToString
        Catch ex As Exception

        End Try

        Try
            txtIslemTipi.Text = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("DEFISLEMTIPI").ToString
        Catch ex As Exception
            txtIslemTipi.Text = "Toptan"
        End Try
        ' For TL the rate is 1 in comma-decimal form; other currencies keep whatever rate text the
        ' box already holds.
        If txtParaBirimi.Text = "TL" Then
            txtKurORJ.Text = "1,0000"
        End If

        ' An İade type opens as an İade document (as Belge.StokBelgeOlustur makes it); the box's change
        ' runs BELGETIPIBUL, which keeps a FATURATIPI that already names the matching İade type.
        FATURATIPI = Me.Text
        If Me.Text.Contains("İade") Then txtEvrakTipi.Text = "İade"
        BELGETIPIBUL()

        ' Both fields are set back to the caption, whatever BELGETIPIBUL left in them, and
        ' numbering runs only once the branch and customer are in place.
        BELGETIPI = Me.Text
        FATURATIPI = Me.Text
        NORMALBELGENOOLUSTUR()
        Try
            ' Inserts the header with zero totals, no linked document, the current user, the
            ' server time and VERGITIPI R; BELGENO is the series and number joined. SCOPE_IDENTITY
            ' in the same batch returns the new row's id into IND. The rate gets four decimals and
            ' its comma becomes a point for SQL; a date or rate that fails to convert ends in the
            ' Catch like a failed insert.
            IND.Text = OleHelper.GetDataValue("INSERT INTO TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK (FATURATIPI,EVRAKTIPI,BELGETARIHI,BELGESERI,BELGESERINO,BELGENO,PARABIRIMI,CARIIND,CARIKODU,CARIADI,SUBE,PERSONEL,OK1,OK2,OK3,BELGEKURU,ISLEMTIPI,ALTBELGENO,ALTBELGETARIHI,ALTBELGEIND,ACIKLAMA,MASRAF,ALTISKORAN,ALTISKTUTAR,TOPLAM,TOPLAMISKONTO,ARATOPLAM,TOPLAMKDV,GENELTOPLAM,CREUSER,CREDATE,VERGITIPI) VALUES ('" & SQLMETIN(Me.Text) & "','" & SQLMETIN(txtEvrakTipi.Text) & "','" & Convert.ToDateTime(txtBelgeTarihi.Text).ToString("yyyy-MM-dd") & "','" & SQLMETIN(txtBelgeSeri.Text) & "','" & SQLMETIN(txtBelgeNo.Text) & "','" & SQLMETIN(txtBelgeSeri.Text & txtBelgeNo.Text) & "','" & SQLMETIN(txtParaBirimi.Text) & "','" & SQLMETIN(CARIIND.Text) & "','" & SQLMETIN(txtCariKodu.Text) & "','" & SQLMETIN(txtCariAdi.Text) & "','" & SQLMETIN(txtSube.Text) & "','" & SQLMETIN(txtPersonelAdi.Text) & "','" & SQLMETIN(txtOK1.Text) & "','" & SQLMETIN(txtOK2.Text) & "','" & SQLMETIN(txtOK3.Text) & "','" & Convert.ToDecimal(txtKurORJ.Text).ToString("n4").Replace(",", ".") & "','" & SQLMETIN(txtIslemTipi.Text) & "',NULL,NULL,NULL,'" & SQLMETIN(TXT_ALTACIKLAMA.Text) & "','0','0','0','0','0','0','0','0','" & SQLMETIN(OleHelper.UserName) & "',GETDATE(),'R'); SELECT SCOPE_IDENTITY()")
        Catch ex As Exception
            ' A failed insert leaves IND as "0", which the return value then uses.
            IND.Text = "0"
            MessageBox.Show(ex.Message)
        End Try

        ' Contains also matches the return variants of these types. The movement row has zero
        ' debit and credit and links to the header through BELGEIND; it is skipped when the header
        ' insert failed.
        If (Me.Text.Contains("Alış Faturası") Or Me.Text.Contains("Satış Faturası") Or Me.Text.Contains("Alış İrsaliyesi") Or Me.Text.Contains("Satış İrsaliyesi") Or Me.Text.Contains("Giriş Fişi") Or Me.Text.Contains("Çıkış Fişi")) And IND.Text <> "0" Then
            Try
                OleHelper.ExecSQL("INSERT INTO TBLCARIHAREKETLERI (CARIIND,BELGEIND,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,BORC,ALACAK,KUR) VALUES ('" & SQLMETIN(CARIIND.Text) & "','" & SQLMETIN(IND.Text) & "','" & SQLMETIN(Me.Text) & "','" & SQLMETIN(txtBelgeSeri.Text & txtBelgeNo.Text) & "','" & SQLMETIN(txtParaBirimi.Text) & "','" & SQLMETIN(txtOK1.Text) & "','" & SQLMETIN(txtOK2.Text) & "','" & SQLMETIN(txtOK3.Text) & "','" & SQLMETIN(TXT_ALTACIKLAMA.Text) & "','" & Convert.ToDateTime(txtBelgeTarihi.Text).ToString("yyyy-MM-dd") & "','0','0','" & Convert.ToDecimal(txtKurORJ.Text).ToString("n4").Replace(",", ".") & "')")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' Runs whether or not the header insert succeeded.
        Call BELGEKALEMLERIYENILE(True)
        Return Convert.ToInt32(IND.Text)
    End Function


End Class
