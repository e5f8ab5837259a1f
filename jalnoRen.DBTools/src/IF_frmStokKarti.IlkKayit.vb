' Handles the stock card form's first save and its helper actions. STOKINSERT looks up the typed
' stock code in TBLSTOK. If the card is still unsaved (IND is "0"), it asks the user, inserts the
' item row, puts the new identity into IND, and then inserts the default unit row in TBLSTOKBIRIM
' under that key. The tab-click handlers call STOKINSERT, so those tabs ask for a save first. IND
' is the shared state: the all-units dialog and the category link use it as the card's key and act
' only once it is set. Other handlers recalculate area and volume from the dimensions, derive
' three sale prices, check barcodes and save grid layouts.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.BarCode
Partial Public Class IF_frmStokKarti
    Inherits XtraForm

    ''' <summary>
    ''' Runs on every click of the tabs wired below. The stock-code lookup gives three outcomes: the
    ''' code is unused, the code belongs to this same card's key, or the code belongs to another
    ''' row, which is refused with a message. Only an unsaved card (IND "0") is written. The item
    ''' row must go in before the unit row because the unit row takes its key.
    ''' </summary>
    Public Sub STOKINSERT()
        Dim baglan As OleDbConnection = GetCn()
        Dim ind1 As String = "0"
        Dim ind2 As String = "0"
        Dim rdr As OleDbDataReader
        Dim cmdKONTROL As OleDbCommand
        ' Grouping by IND gives one row per key that holds this code, and the loop keeps the last
        ' row read, so ind1 and ind2 always describe the same key. With no match no row comes back
        ' and both stay "0", which is what selects the insert branch below.
        cmdKONTROL = New OleDbCommand("SELECT COUNT(STOKKODU) AS SAYI, IND FROM TBLSTOK WHERE STOKKODU = ? GROUP BY IND", baglan)
        cmdKONTROL.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
        baglan.Open()
        rdr = cmdKONTROL.ExecuteReader()
        While rdr.Read
            ' Both values are converted implicitly to String, so the tests below are text
            ' comparisons against "0" and IND.Text.
            ind1 = rdr("SAYI")
            ind2 = rdr("IND")
        End While
        ' Closing the connection also ends the reader, so the same connection can be opened again
        ' for the inserts below.
        baglan.Close()
        If ind1 = "0" Then
            Try
                If IND.Text = "0" Then
                    ' Answering No skips the save and switches the tab control to tabFiyatBirim.
                    Dim r1 As DialogResult = MessageBox.Show("Bu Sekmelere Girmek İçin Stok Kartını Kaydetmek Gerekir. Şimdi Kayıt Edilsin mi?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If r1 = DialogResult.Yes Then
                        ' Only these three fields are required. Everything else is sent as typed,
                        ' and the numeric fields are converted below.
                        If TXT_STOKTIPI.Text = "" Or TXT_STOKKODU.Text = "" Or TXT_MALINCINSI.Text = "" Then
                            MessageBox.Show("Lütfen Zorunlu Alanları Doldurup Tekrar Deneyiniz!", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        Else

                            ' OleDb binds the ? markers by position, not by the names given to
                            ' AddWithValue, so parameters must be added in exactly the column
                            ' order listed here. CREDATE is filled by SYSDATETIME() and takes no
                            ' parameter. The trailing SELECT SCOPE_IDENTITY() makes the batch
                            ' return the identity created by this insert.
                            Dim sql As String = "INSERT INTO TBLSTOK ([URUNALTBASLIK],[STOKTIPI], [STOKKODU], [MALINCINSI], [OK1], [OK2], [OK3], [OK4], [OK5], [ACIKLAMA], [KDVDEPARTMANI], [OPSIYON], [RAFOMRU], [GARANTI], [TEMINSURESI], [PRIM], [SIPARISVERILMESIN], [SIPARISALINMASIN], [MARKA], [DURUM], [CREUSER], [CREDATE],[ETICARETURUNU],[ET_N11],[ET_GG],[ET_HB],[ET_EPTT]) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,SYSDATETIME(),?,?,?,?,?); SELECT SCOPE_IDENTITY()"
                            Dim cmd As OleDbCommand = New OleDbCommand(sql, baglan)
                            cmd.Parameters.AddWithValue("URUNALTBASLIK", TXT_URUNALTBASLIK.Text)
                            cmd.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                            cmd.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                            cmd.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                            cmd.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                            cmd.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                            cmd.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                            cmd.Parameters.AddWithValue("OK4", TXT_OZELKOD4.Text)
                            cmd.Parameters.AddWithValue("OK5", TXT_OZELKOD5.Text)
                            cmd.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                            cmd.Parameters.AddWithValue("KDVDEPARTMANI", TXT_KDVDEPARTMANI.Text)
                            ' Convert.ToDecimal throws on empty or non-numeric text and parses
                            ' with the current culture. The Catch below then ends the save with
                            ' a message, and nothing is written if the failure comes before
                            ' ExecuteScalar.
                            cmd.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                            cmd.Parameters.AddWithValue("RAFOMRU", Convert.ToDecimal(TXT_RAFOMRU.Text))
                            cmd.Parameters.AddWithValue("GARANTI", Convert.ToDecimal(TXT_GARANTI.Text))
                            cmd.Parameters.AddWithValue("TEMINSURESI", Convert.ToDecimal(TXT_TEMINSURESI.Text))
                            cmd.Parameters.AddWithValue("PRIM", Convert.ToDecimal(TXT_PRIM.Text))
                            ' Check box states are stored as the text "True" or "False" produced
                            ' by CStr.
                            cmd.Parameters.AddWithValue("SIPARISVERILMESIN", CStr(CHCK_SIPVERILMESIN.Checked))
                            cmd.Parameters.AddWithValue("SIPARISALINMASIN", CStr(CHCK_SIPALINMASIN.Checked))
                            cmd.Parameters.AddWithValue("MARKA", TXT_MARKA.Text)
                            cmd.Parameters.AddWithValue("DURUM", TXT_STOKDURUMU.Text)
                            ' Concatenating with "" turns a Nothing user name into an empty
                            ' string.
                            cmd.Parameters.AddWithValue("CREUSER", OleHelper.UserName & "")
                            cmd.Parameters.AddWithValue("ETICARETURUNU", CStr(txtETicaretUrunu.Checked))
                            cmd.Parameters.AddWithValue("ET_N11", CStr(txtN11Urunu.Checked))
                            cmd.Parameters.AddWithValue("ET_GG", CStr(txtGittiGidiyorUrunu.Checked))
                            cmd.Parameters.AddWithValue("ET_HB", CStr(txtHepsiBuradaUrunu.Checked))
                            cmd.Parameters.AddWithValue("ET_EPTT", CStr(txtAmazonUrunu.Checked))
                            ' The unit row's numeric fields are converted here too, so that empty or
                            ' non-numeric text stops the save before the item row is written.
                            For Each birimDeger As String In {txtMaliyet.Text, TXT_ALISFIYATI.Text, TXT_ALISKDVORANI.Text, TXT_SATISKDVORANI.Text, TXT_SATISFIYATI1.Text, TXT_SATISFIYATI2.Text, TXT_SATISFIYATI3.Text, TXT_YUKSEKLIK.Text, TXT_EN.Text, TXT_BOY.Text, TXT_AGIRLIK.Text, TXT_ALAN.Text, TXT_HACIM.Text}
                                Convert.ToDecimal(birimDeger)
                            Next
                            baglan.Open()
                            cmd.CommandText = sql
                            ' ExecuteScalar returns the new identity. Storing it in IND keys the
                            ' unit row below and marks the card as saved. For example, identity 57
                            ' gives IND.Text "57": a later lookup finds the code under key "57",
                            ' ind2 equals IND.Text, and no insert runs again.
                            IND.Text = cmd.ExecuteScalar()
                            baglan.Close()

                            ' FIYATADI and VARSAYILAN are literals in the SQL ('Ana Birim' and
                            ' 'True'), so the 23 positional parameters fill the other 23 columns
                            ' in the listed order.
                            Dim sql2 As String = "INSERT INTO TBLSTOKBIRIM ([MALIYET],[FIYATADI],[STOKIND] ,[VARSAYILAN] ,[BIRIMADI], [CARPAN], [ALISFIYATI], [ALISFIYATIPB], [ALISKDV], [SATISKDV], [KDVDAHIL], [SATISFIYATI1], [SATISFIYATI2], [SATISFIYATI3], [SATISFIYATI1PB], [SATISFIYATI2PB], [SATISFIYATI3PB], [BARKODSTD], [BARKOD], [YUKSEKLIK], [EN], [BOY], [AGIRLIK], [ALAN], [HACIM]) VALUES (?,'Ana Birim',?,'True',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                            Dim cmd2 As OleDbCommand = New OleDbCommand(sql2, baglan)
                            cmd2.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                            ' The key comes from the item row inserted just above, so this insert
                            ' must follow that one.
                            cmd2.Parameters.AddWithValue("STOKIND", IND.Text)
                            cmd2.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
                            ' CARPAN is passed as typed text, unlike the fields converted with
                            ' Convert.ToDecimal.
                            cmd2.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                            cmd2.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                            cmd2.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                            cmd2.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                            cmd2.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                            ' Stored as "True" or "False" text, like the flags of the item row.
                            cmd2.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                            cmd2.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                            cmd2.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                            cmd2.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                            cmd2.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                            cmd2.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                            cmd2.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                            cmd2.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
                            cmd2.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                            cmd2.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                            cmd2.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                            cmd2.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                            cmd2.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                            cmd2.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                            cmd2.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                            baglan.Open()
                            cmd2.CommandText = sql2
                            cmd2.ExecuteNonQuery()
                            ' The item row and the unit row are written by separate commands on
                            ' separate opens. If this insert fails, the item row already exists
                            ' and IND already holds its key; the Catch only closes the connection
                            ' and shows the message.
                            baglan.Close()
                        End If
                    Else
                        XtraTabControl1.SelectedTabPage = Me.tabFiyatBirim
                    End If
                ElseIf IND.Text <> "0" Then


                End If
            Catch ex As Exception
                ' Closing here ensures a failure between Open and Close does not leave the
                ' connection open.
                baglan.Close()
                MessageBox.Show(ex.Message, "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else

            ' Reached when the code already exists. Equal keys mean the matching row is this
            ' card's own record. Any other key means the code belongs to a different item, and the
            ' duplicate message is shown.
            If ind2 = IND.Text Then
                If IND.Text = "0" Then
                    Dim r1 As DialogResult = MessageBox.Show("Bu Sekmelere Girmek İçin Stok Kartını Kaydetmek Gerekir. Şimdi Kayıt Edilsin mi?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If r1 = DialogResult.Yes Then
                        If TXT_STOKTIPI.Text = "" Or TXT_STOKKODU.Text = "" Or TXT_MALINCINSI.Text = "" Then
                            MessageBox.Show("Lütfen Zorunlu Alanları Doldurup Tekrar Deneyiniz!", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        Else

                            ' Same insert sequence as the branch above, but without the earlier
                            ' conversion pass. No Try surrounds this branch, so an exception here
                            ' goes up to the calling click handler.
                            Dim sql As String = "INSERT INTO TBLSTOK ([URUNALTBASLIK],[STOKTIPI], [STOKKODU], [MALINCINSI], [OK1], [OK2], [OK3], [OK4], [OK5], [ACIKLAMA], [KDVDEPARTMANI], [OPSIYON], [RAFOMRU], [GARANTI], [TEMINSURESI], [PRIM], [SIPARISVERILMESIN], [SIPARISALINMASIN], [MARKA], [DURUM], [CREUSER], [CREDATE],[ETICARETURUNU],[ET_N11],[ET_GG],[ET_HB],[ET_EPTT]) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,SYSDATETIME(),?,?,?,?,?); SELECT SCOPE_IDENTITY()"
                            Dim cmd As OleDbCommand = New OleDbCommand(sql, baglan)
                            cmd.Parameters.AddWithValue("URUNALTBASLIK", TXT_URUNALTBASLIK.Text)
                            cmd.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                            cmd.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                            cmd.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                            cmd.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                            cmd.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                            cmd.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                            cmd.Parameters.AddWithValue("OK4", TXT_OZELKOD4.Text)
                            cmd.Parameters.AddWithValue("OK5", TXT_OZELKOD5.Text)
                            cmd.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                            cmd.Parameters.AddWithValue("KDVDEPARTMANI", TXT_KDVDEPARTMANI.Text)
                            cmd.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                            cmd.Parameters.AddWithValue("RAFOMRU", Convert.ToDecimal(TXT_RAFOMRU.Text))
                            cmd.Parameters.AddWithValue("GARANTI", Convert.ToDecimal(TXT_GARANTI.Text))
                            cmd.Parameters.AddWithValue("TEMINSURESI", Convert.ToDecimal(TXT_TEMINSURESI.Text))
                            cmd.Parameters.AddWithValue("PRIM", Convert.ToDecimal(TXT_PRIM.Text))
                            cmd.Parameters.AddWithValue("SIPARISVERILMESIN", CStr(CHCK_SIPVERILMESIN.Checked))
                            cmd.Parameters.AddWithValue("SIPARISALINMASIN", CStr(CHCK_SIPALINMASIN.Checked))
                            cmd.Parameters.AddWithValue("MARKA", TXT_MARKA.Text)
                            cmd.Parameters.AddWithValue("DURUM", TXT_STOKDURUMU.Text)
                            cmd.Parameters.AddWithValue("CREUSER", OleHelper.UserName & "")
                            cmd.Parameters.AddWithValue("ETICARETURUNU", CStr(txtETicaretUrunu.Checked))
                            cmd.Parameters.AddWithValue("ET_N11", CStr(txtN11Urunu.Checked))
                            cmd.Parameters.AddWithValue("ET_GG", CStr(txtGittiGidiyorUrunu.Checked))
                            cmd.Parameters.AddWithValue("ET_HB", CStr(txtHepsiBuradaUrunu.Checked))
                            cmd.Parameters.AddWithValue("ET_EPTT", CStr(txtAmazonUrunu.Checked))
                            baglan.Open()
                            cmd.CommandText = sql
                            IND.Text = cmd.ExecuteScalar()
                            baglan.Close()

                            Dim sql2 As String = "INSERT INTO TBLSTOKBIRIM ([MALIYET],[FIYATADI],[STOKIND] ,[VARSAYILAN] ,[BIRIMADI], [CARPAN], [ALISFIYATI], [ALISFIYATIPB], [ALISKDV], [SATISKDV], [KDVDAHIL], [SATISFIYATI1], [SATISFIYATI2], [SATISFIYATI3], [SATISFIYATI1PB], [SATISFIYATI2PB], [SATISFIYATI3PB], [BARKODSTD], [BARKOD], [YUKSEKLIK], [EN], [BOY], [AGIRLIK], [ALAN], [HACIM]) VALUES (?,'Ana Birim',?,'True',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                            Dim cmd2 As OleDbCommand = New OleDbCommand(sql2, baglan)
                            cmd2.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                            cmd2.Parameters.AddWithValue("STOKIND", IND.Text)
                            cmd2.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
                            cmd2.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                            cmd2.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                            cmd2.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                            cmd2.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                            cmd2.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                            cmd2.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                            cmd2.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                            cmd2.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                            cmd2.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                            cmd2.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                            cmd2.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                            cmd2.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                            cmd2.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
                            cmd2.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                            cmd2.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                            cmd2.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                            cmd2.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                            cmd2.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                            cmd2.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                            cmd2.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                            baglan.Open()
                            cmd2.CommandText = sql2
                            cmd2.ExecuteNonQuery()
                            baglan.Close()
                        End If
                    Else
                        XtraTabControl1.SelectedTabPage = Me.tabFiyatBirim
                    End If
                End If
            Else
                MessageBox.Show("Stok Kodu Daha Önce Kullanılmış! Farklı Bir Stok Kodu ile Yeniden Deneyin.", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Recomputes TXT_ALAN and TXT_HACIM from the three dimensions. Each result has its own Try, so
    ''' a failed parse sets only that field to "0". Both formulas multiply all three dimensions and
    ''' differ only in the divisor: 30, 20 and 10 give 6000/3000 = 2.00 for TXT_ALAN, and
    ''' 6000/1000000 = 0.006, shown as 0.01 by "n2", for TXT_HACIM.
    ''' </summary>
    Public Sub ALANHACIMHESAPLA()
        Try
            ' When width and length are both empty the area is "0". If only one is empty, CDbl
            ' fails and the Catch also writes "0".
            If TXT_EN.Text = "" And TXT_BOY.Text = "" Then
                TXT_ALAN.Text = "0"
            Else
                Dim alan As Double = CDbl(TXT_EN.Text) * CDbl(TXT_BOY.Text) * CDbl(TXT_YUKSEKLIK.Text) / 3000
                ' "n2" gives two decimals and group separators of the current culture. STOKINSERT
                ' later reads this text back with Convert.ToDecimal, which accepts that format
                ' under the same culture.
                TXT_ALAN.Text = alan.ToString("n2")
            End If
        Catch ex As Exception
            TXT_ALAN.Text = "0"
        End Try
        Try
            If TXT_EN.Text = "" And TXT_BOY.Text = "" And TXT_YUKSEKLIK.Text Then
                TXT_HACIM.Text = "0"
            Else
                Dim hacim As Double = CDbl(TXT_EN.Text) * CDbl(TXT_BOY.Text) * CDbl(TXT_YUKSEKLIK.Text) / 1000000
                TXT_HACIM.Text = hacim.ToString("n2")
            End If
        Catch ex As Exception
            TXT_HACIM.Text = "0"
        End Try
    End Sub
    ''' <summary>
    ''' Any change in a dimension editor recomputes both derived fields straight away.
    ''' </summary>
    Private Sub TXT_YUKSEKLIK_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_YUKSEKLIK.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub
    Private Sub TXT_EN_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_EN.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub
    Private Sub TXT_BOY_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_BOY.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub
    ''' <summary>
    ''' Weight enters neither formula; this call only refreshes area and volume.
    ''' </summary>
    Private Sub TXT_AGIRLIK_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_AGIRLIK.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub
    ''' <summary>
    ''' Gives TXT_BARKOD to a DevExpress EAN13Generator and asks it, through GetFinalText, for the
    ''' text it would encode. The result is stored in DOGRUBARKOD and shown in a message box.
    ''' </summary>
    Public Sub EAN13HESAPLA()
        Dim barcode = New BarCodeControl()
        barcode.Symbology = New EAN13Generator()
        barcode.Text = TXT_BARKOD.Text

        ' The BarCodeControl is not added to the form; only its Symbology is used here.
        DOGRUBARKOD = barcode.Symbology.GetFinalText(TXT_BARKOD.Text)
        MsgBox(DOGRUBARKOD)
    End Sub

    Private Sub BarkodStatus_Click(sender As Object, e As EventArgs) Handles BarkodStatus.Click
        ' Length is compared with string literals through implicit conversion. A 7-character code
        ' goes to EAN_Checksum8 and a 12-character code to EAN_Checksum13, each with the full
        ' target length. Any other length does nothing.
        If TXT_BARKOD.Text.Length = "7" Then
            EAN_Checksum8(TXT_BARKOD.Text, 8)
        ElseIf TXT_BARKOD.Text.Length = "12" Then
            EAN_Checksum13(TXT_BARKOD.Text, 13)
        End If
    End Sub

    ''' <summary>
    ''' Fills three sale prices from the purchase price and three markup percentages. With
    ''' TXT_KDVDAHIL checked, the rate in TXT_SATISKDVORANI is added on top of the marked-up price.
    ''' For example, purchase 100, markup 20 and rate 18 give 100 + 20 = 120, then 120 + 21.6 =
    ''' 141.6. Unchecked, only the markup is added, giving 120.
    ''' </summary>
    Private Sub btnHesapla_Click(sender As Object, e As EventArgs) Handles btnHesapla.Click
        Dim kdv1 As Decimal
        Dim kdv2 As Decimal
        Dim kdv3 As Decimal
        Dim kdvdahil1 As Decimal
        Dim kdvdahil2 As Decimal
        Dim kdvdahil3 As Decimal
        Dim sonuc1 As Decimal
        Dim sonuc2 As Decimal
        Dim sonuc3 As Decimal
        Dim kdvharic1 As Decimal
        Dim kdvharic2 As Decimal
        Dim kdvharic3 As Decimal
        Dim sonuc4 As Decimal
        Dim sonuc5 As Decimal
        Dim sonuc6 As Decimal

        ' The text operands are converted to numbers implicitly using the current culture. An
        ' empty or non-numeric field raises InvalidCastException, and the handler shows the
        ' error.
        Try
        If TXT_KDVDAHIL.Checked = True Then
            kdv1 = TXT_ALISFIYATI.Text * TXT_KARORANI1.Text / 100
            ' With one String operand and one Decimal, + converts the text and adds numerically
            ' rather than concatenating.
            kdvdahil1 = TXT_ALISFIYATI.Text + kdv1
            kdvharic1 = kdvdahil1 * TXT_SATISKDVORANI.Text / 100
            sonuc1 = kdvdahil1 + kdvharic1
            ' The Decimal result is written back as text in the current culture, which STOKINSERT
            ' later parses again.
            TXT_SATISFIYATI1.Text = sonuc1
            kdv2 = TXT_ALISFIYATI.Text * TXT_KARORANI2.Text / 100
            kdvdahil2 = TXT_ALISFIYATI.Text + kdv2
            kdvharic2 = kdvdahil2 * TXT_SATISKDVORANI.Text / 100
            sonuc2 = kdvdahil2 + kdvharic2
            TXT_SATISFIYATI2.Text = sonuc2
            kdv3 = TXT_ALISFIYATI.Text * TXT_KARORANI3.Text / 100
            kdvdahil3 = TXT_ALISFIYATI.Text + kdv3
            kdvharic3 = kdvdahil3 * TXT_SATISKDVORANI.Text / 100
            sonuc3 = kdvdahil3 + kdvharic3
            TXT_SATISFIYATI3.Text = sonuc3
        Else

            kdv1 = TXT_ALISFIYATI.Text * TXT_KARORANI1.Text / 100
            sonuc4 = TXT_ALISFIYATI.Text + kdv1
            TXT_SATISFIYATI1.Text = sonuc4

            kdv2 = TXT_ALISFIYATI.Text * TXT_KARORANI2.Text / 100
            sonuc5 = TXT_ALISFIYATI.Text + kdv2
            TXT_SATISFIYATI2.Text = sonuc5

            kdv3 = TXT_ALISFIYATI.Text * TXT_KARORANI3.Text / 100
            sonuc6 = TXT_ALISFIYATI.Text + kdv3
            TXT_SATISFIYATI3.Text = sonuc6

        End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tabBenzerUrunler_Click(sender As Object, e As EventArgs) Handles tabBenzerUrunler.Click

        ' Each of these tab clicks calls STOKINSERT, so a new card is saved with the user's
        ' consent before the tab is used. For an already saved card nothing is written, and only a
        ' clash of its code with another row's key produces a message.
        STOKINSERT()

    End Sub
    Private Sub tabGorselBilgiler_Click(sender As Object, e As EventArgs) Handles tabGorselBilgiler.Click

        STOKINSERT()


    End Sub
    Private Sub tabMuadilBarkodlar_Click(sender As Object, e As EventArgs) Handles tabMuadilBarkodlar.Click

        STOKINSERT()

    End Sub
    Private Sub tabTeminEdilenFirmalar_Click(sender As Object, e As EventArgs) Handles tabTeminEdilenFirmalar.Click

        STOKINSERT()

    End Sub

    Private Sub tabBaglantilarFiltre_Click(sender As Object, e As EventArgs) Handles tabBaglantilarFiltre.Click

        STOKINSERT()

    End Sub

    Private Sub btnYeniBirimEkle_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnTumBirimleriGoster_Click(sender As Object, e As EventArgs) Handles btnTumBirimleriGoster.Click
        ' A card with IND "0" has not been saved, so there is no key to list units for and the
        ' click does nothing.
        If IND.Text = "0" Then
        Else
            Dim frmTumBirimler As New IF_frmTumBirimler
            ' The fields are set and TUMBIRIMLERBILGILERI is called before ShowDialog, so the
            ' dialog opens already loaded for this card's key.
            frmTumBirimler.STOKYENIMI.Text = "ESKI"
            frmTumBirimler.STOKIND.Text = IND.Text
            frmTumBirimler.TUMBIRIMLERBILGILERI()
            frmTumBirimler.ShowDialog(Me)

            If frmTumBirimler.DialogResult = DialogResult.OK Then

            End If
        End If
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        ' The relative path resolves against the process's current directory, and the View/Layout
        ' folder must exist there for the save to succeed.
        TEMINEDILENFIRMAGW.SaveLayoutToXml("View/Layout/StokTeminEdilenFirma.idll")
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        BENZERURUNGW.SaveLayoutToXml("View/Layout/StokBenzerUrun.idll")
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        MUADILBARKODGW.SaveLayoutToXml("View/Layout/StokMuadilBarkod.idll")
    End Sub

    ''' <summary>
    ''' Each of these buttons empties one field, so the next save sends an empty string for it.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        TXT_OZELKOD1.Text = ""
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        TXT_OZELKOD2.Text = ""
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        TXT_OZELKOD3.Text = ""
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        TXT_OZELKOD4.Text = ""
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        TXT_OZELKOD5.Text = ""
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        TXT_MARKA.Text = ""
    End Sub

    ''' <summary>
    ''' Links the category named in TXT_KATEGORI to this card. The key is looked up by exact name in
    ''' TBLKATEGORI, a TBLSTOKKATEGORI row pairs it with IND, and KATEGORIBILGILERI then refreshes
    ''' the list.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Dim baglan As OleDbConnection
        Dim katind As String

        ' Any failure is shown to the user. TXT_KATEGORI is cleared only after the insert and
        ' KATEGORIBILGILERI have both run.
        Try
            baglan = GetCn()
            Dim rdr As OleDbDataReader
            Dim cmdKONTROL As OleDbCommand
            cmdKONTROL = New OleDbCommand("SELECT TOP 1 * FROM TBLKATEGORI WHERE KATEGORIADI = ?", baglan)
            cmdKONTROL.Parameters.AddWithValue("KATEGORIADI", TXT_KATEGORI.Text)
            baglan.Open()
            rdr = cmdKONTROL.ExecuteReader()
            While rdr.Read
                ' TOP 1 returns at most one row. With no match, katind stays Nothing and the
                ' entry is rejected below.
                katind = rdr("IND")
            End While
            baglan.Close()
            If katind Is Nothing Then
                MessageBox.Show("Kategori Bulunamadı!", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim sql2 As String
            ' The command is created while sql2 is still unassigned; its text is set at
            ' CommandText just before execution.
            Dim cmd2 As OleDbCommand = New OleDbCommand(sql2, baglan)
            sql2 = "INSERT INTO TBLSTOKKATEGORI ([STOKIND] ,[KATEGORIIND]) VALUES (?,?)"
            cmd2.Parameters.AddWithValue("STOKIND", IND.Text)
            ' The check above guarantees katind is not Nothing here, so the empty-string fallback
            ' is never used.
            cmd2.Parameters.AddWithValue("KATEGORIIND", If(katind, ""))
            baglan.Open()
            cmd2.CommandText = sql2
            cmd2.ExecuteNonQuery()
            baglan.Close()
            ' Reloads the card's category data so the new link appears before the input is
            ' cleared.
            KATEGORIBILGILERI()
            TXT_KATEGORI.Text = ""

        Catch ex As Exception
            If baglan IsNot Nothing Then baglan.Close()
            MessageBox.Show(ex.Message, "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        ' Saves the category grid layout to its own file, in the same folder as the other grid
        ' layouts.
        URUNKATEGORIGW.SaveLayoutToXml("View/Layout/StokKategori.idll")
    End Sub
End Class
