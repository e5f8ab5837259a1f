' Computes and saves totals for a stock document form, and sets up its plugin menu, grid layout
' and input gating. HESAPLA writes the header textboxes into the document's BASLIK table. For the
' listed form captions it then syncs the matching account and stock movement rows, and finally
' calls BelgeAltToplamlariHesapla. PERAKENDEFATURAHESAPLA walks the document's line rows, applies
' chained discounts, updates cost on purchase captions and rewrites each stock movement row. Most
' inputs come from textboxes and the caption (Me.Text), so the caption decides which branches run
' and which plugin and layout files are used.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Hesaplamalar"
    ''' <summary>
    ''' Reads every line of the document from TBL&lt;_BelgeTipiTablo&gt;HAREKET and recomputes a net
    ''' unit price per line. For purchase captions it writes that price back as cost, and for every
    ''' line it updates the stock movement row. Each line runs inside its own Try, so a line whose
    ''' fields fail to convert is skipped silently and the loop goes on with the next one. The
    ''' running totals are accumulated in locals and are not returned.
    ''' </summary>
    Public Sub PERAKENDEFATURAHESAPLA(ByVal _BelgeIND As Integer, ByVal _BelgeTipi As String, ByVal _BelgeTipiTablo As String, ByVal _Sube As String, ByVal _BelgeNo As String, ByVal _ParaBirimi As String, ByVal _OzelKod1 As String, ByVal _OzelKod2 As String, ByVal _OzelKod3 As String, ByVal _BelgeNotu As String)

        ' A single connection is shared by all three update blocks below. Each block opens and
        ' closes it itself, and its Catch also closes it, so the next block's Open does not find
        ' it already open.
        Dim MyConnection As OleDbConnection = New OleDbConnection("File Name = " + OleHelper.UDLFile)
        Dim GenelToplamDeger1 As Decimal = New Decimal()
        Dim GenelToplamDeger2 As Decimal = New Decimal()
        Dim SatirKDVTutari As Decimal = New Decimal()
        Dim ISKBRUT As Decimal = New Decimal()
        Dim ISKTOP1 As Decimal = New Decimal()
        Dim ISKNET1 As Decimal = New Decimal()
        Dim ISKTOP2 As Decimal = New Decimal()
        Dim ISKNET2 As Decimal = New Decimal()
        Dim ISKTOP3 As Decimal = New Decimal()
        Dim ISKNET3 As Decimal = New Decimal()
        Dim BIRIMFIYATKDV As Decimal = New Decimal()
        Dim GENELTOPLAM As Decimal = New Decimal()
        Dim SATIRISKONTOLARTOPLAMI2 As Decimal = New Decimal()
        Dim SATIRISKONTOLARTOPLAMI3 As Decimal = New Decimal()
        Dim ANADEGER As Decimal = New Decimal()
        Dim ANABIRIMFIYAT As Decimal = New Decimal()
        Dim ANADEGERKDV As Decimal = New Decimal()
        Dim MALIYET As Decimal = New Decimal()
        Dim MALIYETKDV As Decimal = New Decimal()
        Dim GenelMaliyetKDV As Decimal = New Decimal()
        Dim MALIYETTOPLAM As Decimal = New Decimal()
        Dim SATIRTOPLAMFIYATKDV As Decimal = New Decimal()
        Dim BirimiCarpani As Decimal = Decimal.One

        Dim SatirTablosu As DataTable = New DataTable
        Try
            ' If the query fails, SatirTablosu stays the empty table created above and the loop
            ' does nothing.
            SatirTablosu = OleHelper.GetDataTable("SELECT * FROM TBL" & _BelgeTipiTablo & "HAREKET WHERE BELGEIND = " & "'" & _BelgeIND & "'", "Tablo")
        Catch ex As Exception

        End Try
        For Each SATIRLAR As DataRow In SatirTablosu.Rows
            Try
                Dim SATIRIND As String = SATIRLAR("IND").ToString
                Dim STOKIND As String = SATIRLAR("STOKIND").ToString
                ANADEGER = Convert.ToDecimal(SATIRLAR("MIKTAR").ToString)

                SatirKDVTutari = Convert.ToDecimal(SATIRLAR("KDV").ToString)
                BIRIMFIYATKDV = Convert.ToDecimal(SATIRLAR("BIRIMFIYAT"))
                SATIRTOPLAMFIYATKDV = Convert.ToDecimal(SATIRLAR("TUTAR").ToString)
                ' Multiplier from the line's unit to the base unit. It scales the quantity written
                ' to GIREN or CIKAN further down.
                BirimiCarpani = Convert.ToDecimal(SATIRLAR("BIRIMMIKTAR").ToString)

                ' Chained discounts: each percentage applies to what the earlier ones left, then
                ' MASRAF adds a percentage back. Example: price 100, ISK1 10, ISK2 5, ISK3 0,
                ' MASRAF 2 gives ISKBRUT 10, ISKTOP1 (90*5/100) 4.5, ISKNET2 14.5, ISKTOP3
                ' (85.5*2/100) 1.71, so ISKNET3 = 100 - 14.5 + 1.71 = 87.21.
                ISKBRUT = (BIRIMFIYATKDV * Convert.ToDecimal(SATIRLAR("ISK1").ToString)) / 100
                ISKTOP1 = (BIRIMFIYATKDV - ISKBRUT) * Convert.ToDecimal(SATIRLAR("ISK2").ToString) / 100
                ISKNET1 = ISKBRUT + ISKTOP1
                ISKTOP2 = (BIRIMFIYATKDV - ISKNET1) * Convert.ToDecimal(SATIRLAR("ISK3").ToString) / 100
                ISKNET2 = ISKBRUT + ISKTOP1 + ISKTOP2
                Try
                    ' A missing or non-numeric MASRAF column falls back to a zero surcharge
                    ' instead of dropping the line.
                    ISKTOP3 = (BIRIMFIYATKDV - ISKNET2) * Convert.ToDecimal(SATIRLAR("MASRAF").ToString) / 100
                Catch ex As Exception
                    ISKTOP3 = "0"
                End Try
                ISKNET3 = BIRIMFIYATKDV - ISKNET2 + ISKTOP3
                MALIYET = ISKNET3
                ANADEGERKDV = ISKNET3 * ANADEGER
                ANABIRIMFIYAT = ISKNET3
                MALIYETTOPLAM = ANABIRIMFIYAT * ANADEGER
                ' Takes the VAT share out of a VAT-inclusive amount. A total of 118 at KDV 18
                ' gives 118*18/118 = 18.
                MALIYETKDV = MALIYETTOPLAM * (SatirKDVTutari / (100 + SatirKDVTutari))
                SATIRISKONTOLARTOPLAMI3 = SATIRISKONTOLARTOPLAMI3 + ISKTOP3
                GENELTOPLAM = GENELTOPLAM + SATIRTOPLAMFIYATKDV
                SATIRISKONTOLARTOPLAMI2 = SATIRISKONTOLARTOPLAMI2 + ISKNET2 * ANADEGER
                GenelToplamDeger1 = GenelToplamDeger1 + (SATIRTOPLAMFIYATKDV - ISKNET2 * ANADEGER + SATIRISKONTOLARTOPLAMI3)
                GenelMaliyetKDV = GenelMaliyetKDV + MALIYETKDV
                GenelToplamDeger2 = GenelToplamDeger2 + GenelToplamDeger1
                Try
                    ' ALIS comes from the _BelgeTipi argument, but the cost updates just below are
                    ' gated on the form caption instead.
                    Dim ALIS As Boolean = Belge.BelgeTipi_ALIS(_BelgeTipi)
                    If Text = "Alış Faturası" Or Text = "Alış İrsaliyesi" Then
                        Try
                            MyConnection.Open()
                            Dim updateSQLAlit As New OleDbCommand("UPDATE TBL" & _BelgeTipiTablo & "HAREKET SET MALIYET = ? WHERE IND = ?", MyConnection)
                            ' The cost stored is the net price converted by the form's rate and
                            ' stripped of VAT. With 87.21, rate 1 and KDV 18 it is 87.21/1.18 ≈
                            ' 73.9068.
                            updateSQLAlit.Parameters.AddWithValue("MALIYET", (MALIYET * Convert.ToDecimal(txtKurORJ.Text)) / ((SatirKDVTutari / 100) + 1))
                            updateSQLAlit.Parameters.AddWithValue("IND", SATIRIND)
                            updateSQLAlit.ExecuteNonQuery()
                            MyConnection.Close()
                        Catch ex As Exception
                            MyConnection.Close()
                        End Try
                        Try
                            MyConnection.Open()
                            ' Updates every unit row of the stock, and each row gets the base cost
                            ' times its own CARPAN multiplier.
                            Dim updateSQL As New OleDbCommand("UPDATE TBLSTOKBIRIM SET MALIYET = ? * CARPAN WHERE STOKIND = ?", MyConnection)
                            updateSQL.Parameters.AddWithValue("MALIYET", ((MALIYET * Convert.ToDecimal(txtKurORJ.Text)) / ((SatirKDVTutari / 100) + 1)))
                            updateSQL.Parameters.AddWithValue("STOKIND", STOKIND)
                            updateSQL.ExecuteNonQuery()
                            MyConnection.Close()

                        Catch ex As Exception
                            MyConnection.Close()
                        End Try
                    End If
                    Try
                        MyConnection.Open()
                        ' OleDb binds ? placeholders by position, not by name. BELGETIPI appears
                        ' twice, in SET and in WHERE, so it is added twice, and the order of the
                        ' AddWithValue calls must match the placeholders exactly.
                        Dim updateSQLALcmd As New OleDbCommand("UPDATE TBLSTOKHAREKETLERI SET SUBE = ?, BELGENO = ?, PARABIRIMI = ?, OK1 = ?, OK2 = ?, OK3 = ?, ACIKLAMA = ?, TARIH = ?, BELGETIPI = ?, GIREN = ?, CIKAN = ?, BIRIMFIYAT = ?, KUR = ? WHERE BELGEIND = ? AND SATIRIND = ? AND  BELGETIPI = ?", MyConnection)
                        updateSQLALcmd.Parameters.AddWithValue("SUBE", If(_Sube, ""))
                        updateSQLALcmd.Parameters.AddWithValue("BELGENO", If(_BelgeNo, ""))
                        updateSQLALcmd.Parameters.AddWithValue("PARABIRIMI", If(_ParaBirimi, ""))
                        updateSQLALcmd.Parameters.AddWithValue("OK1", If(_OzelKod1, ""))
                        updateSQLALcmd.Parameters.AddWithValue("OK2", If(_OzelKod2, ""))
                        updateSQLALcmd.Parameters.AddWithValue("OK3", If(_OzelKod3, ""))
                        updateSQLALcmd.Parameters.AddWithValue("ACIKLAMA", If(_BelgeNotu, ""))
                        updateSQLALcmd.Parameters.AddWithValue("TARIH", Convert.ToDateTime(txtBelgeTarihi.Text))
                        updateSQLALcmd.Parameters.AddWithValue("BELGETIPI", _BelgeTipi)
                        ' Purchases go in as GIREN (in) and all other types as CIKAN (out), in
                        ' base units. Example: 3 units with BIRIMMIKTAR 12 write 36 and 0.
                        If ALIS = True Then
                            updateSQLALcmd.Parameters.AddWithValue("GIREN", ANADEGER * BirimiCarpani)
                            updateSQLALcmd.Parameters.AddWithValue("CIKAN", "0")
                        ElseIf ALIS = False Then
                            updateSQLALcmd.Parameters.AddWithValue("GIREN", "0")
                            updateSQLALcmd.Parameters.AddWithValue("CIKAN", ANADEGER * BirimiCarpani)
                        End If
                        updateSQLALcmd.Parameters.AddWithValue("BIRIMFIYAT", BIRIMFIYATKDV)
                        updateSQLALcmd.Parameters.AddWithValue("KUR", Convert.ToDecimal(txtKurORJ.Text))
                        ' The document key here comes from the IND textbox, while the line rows
                        ' were read with _BelgeIND. Both must refer to the same document for the
                        ' WHERE clause to match.
                        updateSQLALcmd.Parameters.AddWithValue("BELGEIND", IND.Text)
                        updateSQLALcmd.Parameters.AddWithValue("SATIRIND", SATIRIND)
                        updateSQLALcmd.Parameters.AddWithValue("BELGETIPI2", If(_BelgeTipi, ""))
                        updateSQLALcmd.ExecuteNonQuery()
                        MyConnection.Close()
                    Catch ex As Exception
                        MyConnection.Close()
                    End Try
                Catch ex As Exception

                End Try

            Catch ex As Exception

            End Try
        Next


    End Sub


    ''' <summary>
    ''' Saves the header of document _BelgeIND. _BelgeTipi picks the table suffix through
    ''' Belge.BelgeTipi_TABLO, and also picks the account and stock movement rows to resync.
    ''' </summary>
    Public Sub HESAPLA(ByVal _BelgeIND As Integer, ByVal _BelgeTipi As String)

        ' If the lookup throws, the table name falls back to "TBLBASLIK". The failing UPDATE is
        ' then caught and shown like any other error.
        Dim BelgeTablo As String = "" : Try : BelgeTablo = Belge.BelgeTipi_TABLO(_BelgeTipi) : Catch ex As Exception : BelgeTablo = "" : End Try
        Try
            Try
                Dim BelgeKayitTarihi As Date
                Dim KurORJ As Decimal = New Decimal()
                Dim Masraf As Decimal = New Decimal()
                Dim IskOran As Decimal = New Decimal()
                Dim IskTutar As Decimal = New Decimal()
                Dim Toplam As Decimal = New Decimal()
                Dim IskTop As Decimal = New Decimal()
                Dim AraTop As Decimal = New Decimal()
                Dim KDVTop As Decimal = New Decimal()
                Dim GenTop As Decimal = New Decimal()
                ' Any textbox that does not parse as a date or decimal throws here, and the whole
                ' header and account sync is skipped. Once the form is shown, the message says so;
                ' while a document loads, its boxes are still being filled one by one.
                BelgeKayitTarihi = Convert.ToDateTime(txtBelgeTarihi.Text)
                KurORJ = Convert.ToDecimal(txtKurORJ.Text)
                Masraf = Convert.ToDecimal(txtAltMasraf.Text)
                IskOran = Convert.ToDecimal(txtAltIskOran.Text)
                IskTutar = Convert.ToDecimal(txtAltIskTutar.Text)
                Toplam = Convert.ToDecimal(txtAnaToplam.Text)
                IskTop = Convert.ToDecimal(TxtToplamIskonto.Text)
                AraTop = Convert.ToDecimal(txtAraToplam.Text)
                KDVTop = Convert.ToDecimal(txtToplamKDV.Text)
                GenTop = Convert.ToDecimal(txtGenelToplam.Text)

                ' Each amount is formatted with "n2" ("n4" for the rate), then "." is stripped and
                ' "," turned into ".". This relies on a culture that groups with "." and separates
                ' decimals with ",": 1234.5 becomes "1.234,50", then "1234,50", then "1234.50".
                ' The values are passed as strings in the same order as the placeholders.
                Try
                    SQLCalistir("UPDATE TBL" & BelgeTablo & "BASLIK SET VERGITIPI = ?,FATURATIPI = ?, EVRAKTIPI = ?, BELGETARIHI = ?, BELGESERI = ?, BELGESERINO = ?, BELGENO = ?, PARABIRIMI = ?, CARIIND = ?, CARIKODU = ?, CARIADI = ?, SUBE = ?, PERSONEL = ?, OK1 = ?, OK2 = ?, OK3 = ?,BELGEKURU = ?,ISLEMTIPI = ?, ALTBELGENO = ?,ACIKLAMA = ?,MASRAF = ?,ALTISKORAN = ?,ALTISKTUTAR = ?,TOPLAM = ?,TOPLAMISKONTO = ?,ARATOPLAM = ?,TOPLAMKDV = ?,GENELTOPLAM = ?,EDTUSER = ?, EDTDATE = GETDATE() WHERE IND = ?",
                        txtVergiTipi.Text,
                        _BelgeTipi,
                        txtEvrakTipi.Text,
                        Convert.ToDateTime(txtBelgeTarihi.Text).ToString("yyyy-MM-dd"),
                        txtBelgeSeri.Text,
                        txtBelgeNo.Text,
                        txtBelgeSeri.Text & txtBelgeNo.Text,
                        txtParaBirimi.Text,
                        CARIIND.Text,
                        txtCariKodu.Text,
                        txtCariAdi.Text,
                        txtSube.Text,
                        txtPersonelAdi.Text,
                        txtOK1.Text,
                        txtOK2.Text,
                        txtOK3.Text,
                        Convert.ToDecimal(txtKurORJ.Text).ToString("n4").Replace(".", "").Replace(",", "."),
                        txtIslemTipi.Text,
                        CStr(txtIrsaliyeSeri.Text & CStr(txtIrsaliyeNo.Text)),
                        TXT_ALTACIKLAMA.Text,
                        Convert.ToDecimal(Masraf).ToString("n2").Replace(".", "").Replace(",", "."),
                        Convert.ToDecimal(IskOran).ToString("n2").Replace(".", "").Replace(",", "."),
                        Convert.ToDecimal(IskTutar).ToString("n2").Replace(".", "").Replace(",", "."),
                        Convert.ToDecimal(Toplam).ToString("n2").Replace(".", "").Replace(",", "."),
                        Convert.ToDecimal(IskTop).ToString("n2").Replace(".", "").Replace(",", "."),
                        Convert.ToDecimal(AraTop).ToString("n2").Replace(".", "").Replace(",", "."),
                        Convert.ToDecimal(KDVTop).ToString("n2").Replace(".", "").Replace(",", "."),
                        Convert.ToDecimal(GenTop).ToString("n2").Replace(".", "").Replace(",", "."),
                        OleHelper.UserName,
                        CStr(_BelgeIND))

                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
                ' Only these captions also keep the account and stock movement rows in step with
                ' the header. Other document forms update the header alone.
                If Me.Text.Contains("Alış Faturası") Or Me.Text.Contains("Satış Faturası") Or Me.Text.Contains("Alış İrsaliyesi") Or Me.Text.Contains("Satış İrsaliyesi") Or Me.Text.Contains("Giriş Fişi") Or Me.Text.Contains("Çıkış Fişi") Then
                    Try
                        Dim BorcAlacak As String = ""
                        ' A purchase credits the account (ALACAK) with the grand total and any
                        ' other type debits it (BORC). The amount is embedded as a quoted literal,
                        ' so only the ten remaining ? placeholders receive values below.
                        If Belge.BelgeTipi_ALIS(_BelgeTipi) = True Then : BorcAlacak = "BORC = 0, ALACAK = " + CStr("'" & Convert.ToDecimal(GenTop).ToString("n2").Replace(".", "").Replace(",", ".") & "'") + ","
                        ElseIf Belge.BelgeTipi_ALIS(_BelgeTipi) = False Then : BorcAlacak = "BORC = " + CStr("'" & Convert.ToDecimal(GenTop).ToString("n2").Replace(".", "").Replace(",", ".") & "'") + ", ALACAK = 0,"
                        End If
                        Dim FaturaGuncellimeSQL As String = "UPDATE TBLCARIHAREKETLERI SET BELGENO = ?, PARABIRIMI = ?, OK1 = ?, OK2 = ?, OK3 = ?, ACIKLAMA = ?, TARIH = ?, " & BorcAlacak & " KUR = ? WHERE BELGEIND = ? AND BELGETIPI = ?"
                        SQLCalistir(FaturaGuncellimeSQL,
                            txtBelgeSeri.Text & txtBelgeNo.Text,
                            txtParaBirimi.Text,
                            txtOK1.Text,
                            txtOK2.Text,
                            txtOK3.Text,
                            TXT_ALTACIKLAMA.Text,
                            Convert.ToDateTime(txtBelgeTarihi.Text).ToString("yyyy-MM-dd"),
                            Convert.ToDecimal(txtKurORJ.Text).ToString("n4").Replace(".", "").Replace(",", "."),
                            CStr(_BelgeIND),
                            _BelgeTipi)
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                    Try
                        ' Every stock movement row of this document and type gets the new document
                        ' number and grand total as BELGETUTAR.
                        SQLCalistir("UPDATE TBLSTOKHAREKETLERI SET BELGETIPI = ?,BELGENO = ?,BELGETUTAR = ? WHERE BELGEIND = ? AND BELGETIPI = ?",
                            _BelgeTipi,
                            CStr(txtBelgeSeri.Text & txtBelgeNo.Text),
                            Convert.ToDecimal(GenTop).ToString("n2").Replace(".", "").Replace(",", "."),
                            CStr(_BelgeIND),
                            _BelgeTipi)
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                End If
            Catch ex As Exception
                If Visible Then MsgBox(ex.Message)
            End Try

        Catch ex As Exception
        End Try
        ' Runs even when every update above failed, because each failure is caught before this
        ' point.
        BelgeAltToplamlariHesapla()
    End Sub

    ''' <summary>
    ''' Runs one parameterised non-query on a fresh connection. Using disposes the command and
    ''' connection even when execution throws, and the exception still reaches the caller, which
    ''' shows it. Values bind by position in the order given, and Nothing is sent as an empty
    ''' string.
    ''' </summary>
    Private Sub SQLCalistir(ByVal Sorgu As String, ByVal ParamArray Degerler As Object())
        Using Baglanti As New OleDbConnection("File Name = " + OleHelper.UDLFile)
            Using Komut As New OleDbCommand(Sorgu, Baglanti)
                For Each Deger As Object In Degerler
                    Komut.Parameters.AddWithValue("?", If(Deger, ""))
                Next
                Baglanti.Open()
                Komut.ExecuteNonQuery()
            End Using
        End Using
    End Sub
#End Region
    ''' <summary>
    ''' Raises the whole process to High priority, resets the ISLEMTIPITIKLANDI flag to "HAYIR", and
    ''' builds the plugin menu for this caption.
    ''' </summary>
    Private Sub frmYeniSatisFaturasi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim CurrentProcess As Process = Process.GetCurrentProcess
        CurrentProcess.PriorityClass = ProcessPriorityClass.High
        Dim MyConnection As OleDbConnection = New OleDbConnection("File Name = " + OleHelper.UDLFile)

        ISLEMTIPITIKLANDI = "HAYIR"

        yenile_EKLENTILER()
    End Sub
    ''' <summary>
    ''' Adds a row count under BARKOD and a quantity sum under MIKTAR. Each summary is added only
    ''' when that column has none yet, so repeated calls do not stack duplicate footers.
    ''' </summary>
    Sub GridToplamlariGetir()

        Try
            Dim COLMIKTAR As New GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "BARKOD", "{0} Satır")
            If FATURAGRIDVIEW.Columns("BARKOD").Summary.Count = 0 Then FATURAGRIDVIEW.Columns("BARKOD").Summary.Add(COLMIKTAR)
            Dim COLMIKTAR2 As New GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MIKTAR", "{0:n2} Ürün")
            If FATURAGRIDVIEW.Columns("MIKTAR").Summary.Count = 0 Then FATURAGRIDVIEW.Columns("MIKTAR").Summary.Add(COLMIKTAR2)
        Catch ex As Exception
        End Try

    End Sub
    Sub yenile_EKLENTILER()

        Try
            ' The plugin folder is Plugins/<caption lowercased, Turkish letters mapped to ASCII,
            ' spaces removed>. For example, "Satış Faturası" becomes "satisfaturasi". The path is
            ' relative to the working directory, and a missing folder throws and leaves the menu
            ' empty.
            Dim arrSubFolders As String() = System.IO.Directory.GetFiles("Plugins" & System.IO.Path.DirectorySeparatorChar + ((Me.Text.ToLower.Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ö", "o").Replace("ç", "c")).Replace(" ", "") + ""))
            Dim folderName As String
            For Each folderName In arrSubFolders
                ' Any file name containing ".idll" counts. The menu text is the file name with
                ' ".idll" removed, which the click handlers later use to rebuild the path.
                If folderName.Contains(".idll") Then
                    folderName = folderName.Replace(".idll", "")

                    Dim MyToolStripItem As ToolStripMenuItem = New ToolStripMenuItem(System.IO.Path.GetFileName(folderName), Image.FromFile("Object\modules\plugins.png".Replace("\"c, System.IO.Path.DirectorySeparatorChar)))
                    ' Left click shows the report and right mouse-down opens its designer. Both
                    ' rebuild the file path from the current caption and the menu text.
                    AddHandler MyToolStripItem.Click, AddressOf MenuItemClicked
                    AddHandler MyToolStripItem.MouseDown, AddressOf MenuItemRightClicked
                    EklentilerToolStripMenuItem.DropDownItems.Add(MyToolStripItem)
                End If

            Next
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Loads the current header row, chosen by the IND textbox, into a DataSet registered under
    ''' "PARAMETRE", then loads and shows the plugin file named by the clicked item. Any failure
    ''' appears as a plugin error message.
    ''' </summary>
    Private Sub MenuItemClicked(sender As ToolStripMenuItem, e As EventArgs)
        Try

            Dim TABLO As New DataTable
            TABLO = OleHelper.GetDataTable("SELECT * FROM TBL" & jalnoRen.DBTools.Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = " & "'" + IND.Text + "'", "Tablo")
            Dim RAPORDATA As New DataSet
            RAPORDATA.Tables.Add(TABLO)
            RAPORDATA.DataSetName = "PAREMETRE"

            rapor.RegisterData(RAPORDATA, "PARAMETRE")
            rapor.Load("Plugins\" + ((Me.Text.ToLower.Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ö", "o").Replace("ç", "c")).Replace(" ", "") + "\" & sender.Text & ".idll"))
            rapor.Show()
        Catch ex As Exception
            MessageBox.Show("Eklenti Hatası!" & vbNewLine & vbNewLine & ex.Message.ToString, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same data and file as a left click, but reacts only to the right button and opens the report
    ''' designer instead of showing it.
    ''' </summary>
    Private Sub MenuItemRightClicked(sender As ToolStripMenuItem, e As MouseEventArgs)
        If e.Button = MouseButtons.Right Then
            Try

                Dim TABLO As New DataTable
                TABLO = OleHelper.GetDataTable("SELECT * FROM TBL" & jalnoRen.DBTools.Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = " & "'" + IND.Text + "'", "Tablo")
                Dim RAPORDATA As New DataSet
                RAPORDATA.Tables.Add(TABLO)
                RAPORDATA.DataSetName = "PAREMETRE"

                rapor.RegisterData(RAPORDATA, "PARAMETRE")
                rapor.Load("Plugins\" + ((Me.Text.ToLower.Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ö", "o").Replace("ç", "c")).Replace(" ", "") + "\" & sender.Text & ".idll"))
                rapor.Design()
            Catch ex As Exception
                MessageBox.Show("Eklenti Hatası!" & vbNewLine & vbNewLine & ex.Message.ToString, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        ' Saves the grid layout to View/Layout/ under the same caption-derived name used for the
        ' plugin folder, with an .idll extension.
        FATURAGRIDVIEW.SaveLayoutToXml("View/Layout/" & (Me.Text.ToLower.Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ö", "o").Replace("ç", "c")).Replace(" ", "") & ".idll")
        MessageBox.Show("Görünüm Kayıt Edildi!", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BelgeKalemleriDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeKalemleriDüzenleToolStripMenuItem.Click
        FATURAGRIDVIEW.ShowCustomization()
        FATURAGRIDVIEW.CustomizationForm.TopMost = True
        FATURAGRIDVIEW.CustomizationForm.Text = "Görünümü Düzenle"
    End Sub

    ''' <summary>
    ''' Runs on each timer tick. The line grid stays disabled until all eight header fields are
    ''' filled, and the tax type is locked once the grid has more than one row.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If txtEvrakTipi.Text = "" Or txtBelgeTarihi.Text = "" Or txtBelgeSeri.Text = "" Or txtParaBirimi.Text = "" Or txtCariKodu.Text = "" Or txtCariAdi.Text = "" Or txtSube.Text = "" Or txtIslemTipi.Text = "" Then
            FATURAGRIDCONTROL.Enabled = False
        Else
            FATURAGRIDCONTROL.Enabled = True
        End If
        If FATURAGRIDVIEW.RowCount > 1 Then
            txtVergiTipi.Enabled = False
        Else
            txtVergiTipi.Enabled = True
        End If
    End Sub
End Class
