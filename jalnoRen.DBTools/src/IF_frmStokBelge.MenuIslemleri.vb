' Menu and editor handlers for the stock document form: printing, profit and loss analysis,
' spreading one grid value over every line, Excel export and template import, linked documents,
' closing an invoice with a voucher, tax type changes, copying and unit selection. Most handlers
' copy the document's IND, CARIIND and the form title into a child dialog and show it modally. The
' form title, Me.Text, serves as the document type: Belge.BelgeTipi_TABLO turns it into the middle
' of the table names, and Contains checks on it choose branches. Handlers that change lines write
' each row to TBL<prefix>HAREKET over an OleDb connection built from the UDL file. They then call
' HESAPLA, BELGEKALEMLERIYENILE and FaturaToplamlariDuzelt to recompute and reload. Many Catch
' blocks are empty, so a failure there ends the handler without a message.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports FastReport
Imports FastReport.Utils

Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Xml.XPath
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    '*****************************************************************************************************
    'BELGE YAZDIR
    '*****************************************************************************************************
    Public Sub YAZDIR()
        ' Passes the document id, account id and form title to the print dialog; the design folder
        ' is set next, and DIZAYNLARIGOSTER needs that folder before it runs.
        Dim frmBelgeYazdir As New IF_frmBelgeYazdir
        frmBelgeYazdir.BELGEIND.Text = IND.Text
        frmBelgeYazdir.CARIIND.Text = CARIIND.Text
        frmBelgeYazdir.BELGETIPI.Text = Me.Text

        Try
            ' The folder name is the document type in lower case, with Turkish letters folded to
            ' ASCII and spaces removed, after the "Design\" prefix; for example "Satış Faturası"
            ' becomes "satış faturası", then "satis faturasi", giving "Design\satisfaturasi".
            ' Lowering comes first so that upper-case letters such as "Ş" are caught by the
            ' lower-case replacements.
            frmBelgeYazdir.DIZAYNYOLU.Text = "Design\" & BELGETIPISTR.Text.ToLower.Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ö", "o").Replace("ç", "c").Replace(" ", "")
        Catch ex As Exception

        End Try


        ' A successful assignment always starts with "Design\", so the text can be empty only when
        ' the assignment above threw and the field was already empty.
        If frmBelgeYazdir.DIZAYNYOLU.Text = "" Then
            ' The dialog was never shown, so it is only closed here before the warning appears.
            frmBelgeYazdir.Close()
            MessageBox.Show("Dizayn Klasörü Boş! Belge Ayarlarından Dizayn Klasörü Seçiniz.", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            frmBelgeYazdir.DIZAYNLARIGOSTER()
            frmBelgeYazdir.ShowDialog(Me)
        End If

    End Sub

    Private Sub BelgeYazdırToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeYazdırToolStripMenuItem.Click
        ' YAZDIRILDI is compared as the text "True". Only an already printed document asks for
        ' confirmation, and answering No prints nothing.
        If YAZDIRILDI = "True" Then
            Dim DialogSonuc As DialogResult = MessageBox.Show("Bu Belge Daha Önce Yazdırılmış Tekrar Yazdırmak İstiyor musunuz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Dim langCNDB As New OleDb.OleDbConnection("File Name = " + OleHelper.UDLFile)
            If DialogSonuc = DialogResult.Yes Then
                YAZDIR()
            ElseIf DialogSonuc = DialogResult.No Then

            End If
        Else
            YAZDIR()
        End If

    End Sub

    Private Sub KarZararAnaliziToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KarZararAnaliziToolStripMenuItem.Click
        Try
            ' BILGILERIGETIR loads the analysis from the id, type and transaction type set before
            ' it, so these assignments must come first. Any exception shows its message and the
            ' dialog does not open.
            Dim frmBelgeKarZarar As New IF_frmBelgeKarZarar
            frmBelgeKarZarar.BELGEIND.Text = IND.Text
            frmBelgeKarZarar.BELGETURU.Text = Me.Text
            frmBelgeKarZarar.ISLEMTIPI.Text = txtIslemTipi.Text
            frmBelgeKarZarar.BILGILERIGETIR()
            frmBelgeKarZarar.ShowDialog(Me)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Copies the focused cell of the focused column into that column on every line, then writes
    ''' each whole line back to the database and recomputes the document. Columns outside the list
    ''' below are ignored.
    ''' </summary>
    Private Sub SeçiliDeğeriYayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeçiliDeğeriYayToolStripMenuItem.Click
        Try
            'SECİLİ ALAN ADI İLE İLK SATIR DEGERİNİ AL
            Dim AlanAdi As String = FATURAGRIDVIEW.FocusedColumn.FieldName.ToString()
            ' This is the cell's display text, not its stored value, so the formatted text is what
            ' goes into each row's cell. The Decimal conversions below then parse it with the
            ' current culture.
            Dim SecilenDeger As String = FATURAGRIDVIEW.GetFocusedRowCellDisplayText(AlanAdi)

            ' TESLIMSARTI and TASIMASEKLI are set in the grid and written by the UPDATE below, as the
            ' number columns are.
            If AlanAdi = "MIKTAR" Or AlanAdi = "BIRIMFIYAT" Or AlanAdi = "KDV" Or AlanAdi = "ISK1" Or AlanAdi = "ISK2" Or
                AlanAdi = "ISK3" Or AlanAdi = "OPSIYON" Or AlanAdi = "MASRAF" Or AlanAdi = "TESLIMSARTI" Or AlanAdi = "TASIMASEKLI" Then

                Try
                    'SECİLİ DEGERİ TUM KALEMLERE YAY

                    Dim STOKIND As String

                    Dim BIRIMFIYAT As Decimal
                    Dim MIKTAR As Decimal
                    Dim KDV As Decimal
                    Dim TUTAR As Decimal
                    Dim ISK1 As Decimal
                    Dim ISK2 As Decimal
                    Dim ISK3 As Decimal
                    Dim OPSIYON As Decimal
                    Dim MASRAF As Decimal

                    ' The data rows only (RowCount also counts the new item row). With no rows
                    ' this is -1, so the loop is skipped and only the recalculation runs.
                    Dim SATIRSAYISIson As Int32 = FATURAGRIDVIEW.DataRowCount - 1

                    ' A line whose cells do not convert to Decimal, or whose UPDATE fails, only
                    ' shows its message, and the loop goes on to the next row.
                    For i As Int32 = 0 To SATIRSAYISIson Step 1
                        'SECİLEN DEGERİ YAY
                        FATURAGRIDVIEW.SetRowCellValue(i, AlanAdi, SecilenDeger)

                        Dim DCOMMAND As OleDb.OleDbCommand
                        ' Each row gets its own connection, which is opened and closed within the
                        ' row. The Catch also closes it, so a failed row does not leave it open
                        ' for the next one.
                        Dim langCNDB As New OleDb.OleDbConnection("File Name = " + OleHelper.UDLFile)
                        Try
                            STOKIND = FATURAGRIDVIEW.GetRowCellValue(i, "IND").ToString()
                            BIRIMFIYAT = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "BIRIMFIYAT").ToString())
                            KDV = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "KDV").ToString)

                            MIKTAR = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "MIKTAR").ToString)
                            ISK1 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "ISK1").ToString)
                            ISK2 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "ISK2").ToString)
                            ISK3 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "ISK3").ToString)
                            OPSIYON = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "OPSIYON").ToString)
                            MASRAF = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "MASRAF").ToString)
                            ' The line amount is just unit price times quantity, for example 3 ×
                            ' 12.50 = 37.50. The discounts, VAT, option and expense are stored but
                            ' not applied here; HESAPLA afterwards works out the document totals.
                            TUTAR = BIRIMFIYAT * MIKTAR

                            langCNDB.Open()
                            ' OleDb binds ? markers by position, so the AddWithValue calls below
                            ' must keep the same order as the SET list followed by the WHERE key.
                            ' The parameter names play no part in the binding.
                            DCOMMAND = New OleDb.OleDbCommand("UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET TESLIMSARTI = ?,TASIMASEKLI = ?,MIKTAR = ?,BIRIMFIYAT = ?,KDV=?,ISK1=?,ISK2=?,ISK3=?,OPSIYON=?,TUTAR=?,MASRAF=? WHERE IND = ?", langCNDB)
                            ' The two text columns are passed as the raw cell objects, without
                            ' conversion, unlike the number columns.
                            DCOMMAND.Parameters.AddWithValue("TESLIMSARTI", FATURAGRIDVIEW.GetRowCellValue(i, "TESLIMSARTI"))
                            DCOMMAND.Parameters.AddWithValue("TASIMASEKLI", FATURAGRIDVIEW.GetRowCellValue(i, "TASIMASEKLI"))
                            DCOMMAND.Parameters.AddWithValue("MIKTAR", MIKTAR)
                            DCOMMAND.Parameters.AddWithValue("BIRIMFIYAT", BIRIMFIYAT)
                            DCOMMAND.Parameters.AddWithValue("KDV", KDV)
                            DCOMMAND.Parameters.AddWithValue("ISK1", ISK1)
                            DCOMMAND.Parameters.AddWithValue("ISK2", ISK2)
                            DCOMMAND.Parameters.AddWithValue("ISK3", ISK3)
                            DCOMMAND.Parameters.AddWithValue("OPSIYON", OPSIYON)
                            DCOMMAND.Parameters.AddWithValue("TUTAR", TUTAR)
                            DCOMMAND.Parameters.AddWithValue("MASRAF", MASRAF)
                            DCOMMAND.Parameters.AddWithValue("IND", STOKIND)

                            DCOMMAND.ExecuteNonQuery()

                            langCNDB.Close()
                        Catch ex As Exception
                            langCNDB.Close()
                            MessageBox.Show(ex.Message)
                        End Try
                    Next

                    ' Runs once after all rows: it recalculates from the stored lines, reloads
                    ' them into the grid and corrects the totals. Grid values that were not saved,
                    ' such as rows whose UPDATE failed, are replaced by what the database holds.
                    BELGETIPIBUL()
                    HESAPLA(Convert.ToInt32(IND.Text), Me.Text)

                    BELGEKALEMLERIYENILE(True)
                    FaturaToplamlariDuzelt()
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SeçiliDeğeriYayToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SeçiliDeğeriYayToolStripMenuItem1.Click
        ' The context menu copy forwards to the main menu item, so both run the same handler.
        SeçiliDeğeriYayToolStripMenuItem.PerformClick()
    End Sub

    Private Sub DışarıAktarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DışarıAktarToolStripMenuItem.Click
        Try
            SaveFileDialog1.Filter = "XLSX Files (*.xlsx*)|*.xlsx"
            Dim DialogResult As DialogResult = SaveFileDialog1.ShowDialog
            If DialogResult = Windows.Forms.DialogResult.OK Then
                Dim FILEPATH As String = SaveFileDialog1.FileName
                Try
                    ' Applies the export column layout before writing. If the layout file is
                    ' missing or invalid, the export silently uses the current layout.
                    FATURAGRIDVIEW.RestoreLayoutFromXml("View/Layout/ExportStokBelge.idll")
                Catch ex As Exception

                End Try

                Dim OPTIONS = New XlsxExportOptions()
                OPTIONS.SheetName = "FATURA"

                FATURAGRIDVIEW.ExportToXlsx(FILEPATH, OPTIONS)

                ' Reloads the document lines once the file has been written.
                BELGEKALEMLERIYENILE(True)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub İçeAlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles İçeAlToolStripMenuItem.Click

    End Sub

    Private Sub SeçiliSatırlarıSilToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SeçiliSatırlarıSilToolStripMenuItem1.Click
        ' The second menu item forwards to the main delete item's handler.
        SeçiliSatırlarıSilToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Chooses the linked document query from a keyword in the title and shows the result in a
    ''' modal grid. "Fatura" is tested first, then waybill, then order. With no match the grid gets
    ''' an empty table.
    ''' </summary>
    Private Sub AltBelgelerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AltBelgelerToolStripMenuItem1.Click
        Try

            ' Stays empty, with no columns, when none of the three branches matches.
            Dim BAGLANTILIBELGELERDT As New DataTable

            If Me.Text.Contains("Fatura") Then
                ' The first part lists the vouchers that closed this invoice (their ALTBELGEIND); the
                ' other three the document it was made from (this header's ALTBELGEIND and
                ' ALTBELGETIPI). All four take the same two values.
                BAGLANTILIBELGELERDT = BaglantiliBelgeTablosu("SELECT IND AS BELGEIND,CARIIND,BELGETIPI AS BELGETIPI,BELGETARIHI AS TARIH,BELGENO,PARABIRIMI,SUBE,KASA," &
                "OK1,OK2,OK3,GENELTOPLAM FROM TBLBORDROBASLIK WHERE ALTBELGEIND = ? AND CARIIND = ? " &
                "UNION ALL SELECT IND AS BELGEIND,CARIIND,FATURATIPI AS BELGETIPI,BELGETARIHI AS TARIH,BELGENO,PARABIRIMI,SUBE,KASA," &
                "OK1,OK2,OK3,GENELTOPLAM FROM TBLIRSBASLIK WHERE IND IN (SELECT ALTBELGEIND FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = ? AND ALTBELGETIPI = TBLIRSBASLIK.FATURATIPI) AND CARIIND = ? " &
                "UNION ALL SELECT IND AS BELGEIND,CARIIND,FATURATIPI AS BELGETIPI,BELGETARIHI AS TARIH,BELGENO,PARABIRIMI,SUBE,KASA," &
                "OK1,OK2,OK3,GENELTOPLAM FROM TBLSIPBASLIK WHERE IND IN (SELECT ALTBELGEIND FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = ? AND ALTBELGETIPI = TBLSIPBASLIK.FATURATIPI) AND CARIIND = ? " &
                "UNION ALL SELECT IND AS BELGEIND,CARIIND,FATURATIPI AS BELGETIPI,BELGETARIHI AS TARIH,BELGENO,PARABIRIMI,SUBE,KASA," &
                "OK1,OK2,OK3,GENELTOPLAM FROM TBLTEKBASLIK WHERE IND IN (SELECT ALTBELGEIND FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = ? AND ALTBELGETIPI = TBLTEKBASLIK.FATURATIPI) AND CARIIND = ?", 4)
            ElseIf Me.Text.Contains("İrsaliye") Then
                ' The invoice made from this waybill (its ALTBELGEIND and ALTBELGETIPI name this
                ' one), then the quote it was made from.
                BAGLANTILIBELGELERDT = BaglantiliBelgeTablosu("SELECT IND AS BELGEIND,CARIIND,FATURATIPI AS BELGETIPI,BELGETARIHI AS TARIH,BELGENO,PARABIRIMI,SUBE,KASA," &
                "OK1,OK2,OK3,GENELTOPLAM FROM TBLFATBASLIK WHERE ALTBELGEIND = ? AND ALTBELGETIPI = (SELECT FATURATIPI FROM TBLIRSBASLIK WHERE IND = TBLFATBASLIK.ALTBELGEIND) AND CARIIND = ? " &
                "UNION ALL SELECT IND AS BELGEIND,CARIIND,FATURATIPI AS BELGETIPI,BELGETARIHI AS TARIH,BELGENO,PARABIRIMI,SUBE,KASA," &
                "OK1,OK2,OK3,GENELTOPLAM FROM TBLTEKBASLIK WHERE IND IN (SELECT ALTBELGEIND FROM TBLIRSBASLIK WHERE IND = ? AND ALTBELGETIPI = TBLTEKBASLIK.FATURATIPI) AND CARIIND = ?", 2)
            ElseIf Me.Text.Contains("Sipariş") Then
                ' The waybill made from this order.
                BAGLANTILIBELGELERDT = BaglantiliBelgeTablosu("SELECT IND AS BELGEIND,CARIIND,FATURATIPI AS BELGETIPI,BELGETARIHI AS TARIH,BELGENO,PARABIRIMI,SUBE,KASA," &
                "OK1,OK2,OK3,GENELTOPLAM FROM TBLIRSBASLIK WHERE ALTBELGEIND = ? AND ALTBELGETIPI = (SELECT FATURATIPI FROM TBLSIPBASLIK WHERE IND = TBLIRSBASLIK.ALTBELGEIND) AND CARIIND = ?", 1)
            End If

            Dim BaglantiliBelgeler As New IF_frmBaglantiliBelgeler
            BaglantiliBelgeler.BaglantiliBelgelerGD.DataSource = BAGLANTILIBELGELERDT
            BaglantiliBelgeler.ShowDialog(Me)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs a query whose UNION parts each take one document id ? and then one account id ?, in
    ''' that order. It binds the pair parcaSayisi times. For 4 parts it adds IND, CARIIND, IND,
    ''' CARIIND, and so on, eight values in all, filled from the form's IND and CARIIND text. The
    ''' count passed must match the parts in the query, or the positions go out of step.
    ''' </summary>
    Private Function BaglantiliBelgeTablosu(sorgu As String, parcaSayisi As Int32) As DataTable
        Dim dt As New DataTable("Tablo")
        Using baglanti As New OleDb.OleDbConnection("File Name = " + OleHelper.UDLFile)
            Using komut As New OleDb.OleDbCommand(sorgu, baglanti)
                For p As Int32 = 1 To parcaSayisi
                    komut.Parameters.AddWithValue("IND" & p.ToString(), IND.Text)
                    komut.Parameters.AddWithValue("CARIIND" & p.ToString(), CARIIND.Text)
                Next
                Using adapter As New OleDb.OleDbDataAdapter(komut)
                    ' Fill opens the closed connection itself and closes it again. The Using
                    ' blocks dispose of the adapter, command and connection even when Fill throws,
                    ' and the exception then reaches the caller's Catch.
                    adapter.Fill(dt)
                End Using
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Sales invoices open an incoming account voucher and purchase invoices an outgoing one. Both
    ''' are prefilled with the grand total as the remaining and collection amount and carry this
    ''' invoice's id in KAPATILANFATURAIND. Other titles do nothing.
    ''' </summary>
    Private Sub FaturaKapatmaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FaturaKapatmaToolStripMenuItem.Click
        If Me.Text.Contains("Satış Faturası") Then
            Try

                Dim CariBordro As New IF_frmCariBordro
                ' The total text is parsed and reformatted with two decimals and group separators
                ' in the current culture. For example, 1250 shows as "1,250.00" in an English
                ' culture and "1.250,00" in a Turkish one.
                CariBordro.txtKalanTutar.Text = Convert.ToDecimal(txtGenelToplam.Text).ToString("n2")
                CariBordro.txtTahsilatTutari.Text = Convert.ToDecimal(txtGenelToplam.Text).ToString("n2")
                CariBordro.txtKalanTutar.Visible = True
                CariBordro.lblKalanTutar.Visible = True
                CariBordro.KAPATILANFATURAIND.Text = IND.Text
                ' Convert.ToInt32 fails when no account is selected, which is the case the Catch
                ' message names. Any other failure in this block shows the same message.
                CariBordro.ShowBelge(0, "Cari Giriş Bordrosu", Convert.ToInt32(CARIIND.Text))
                CariBordro.ShowDialog(Me)

                ' The invoice form closes after the voucher dialog returns, whatever its result.
                Me.Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        ElseIf Me.Text.Contains("Alış Faturası") Then
            ' Same steps as the sales branch, with the outgoing voucher type.
            Try

                Dim CariBordro As New IF_frmCariBordro
                CariBordro.txtKalanTutar.Text = Convert.ToDecimal(txtGenelToplam.Text).ToString("n2")
                CariBordro.txtTahsilatTutari.Text = Convert.ToDecimal(txtGenelToplam.Text).ToString("n2")
                CariBordro.txtKalanTutar.Visible = True
                CariBordro.lblKalanTutar.Visible = True
                CariBordro.KAPATILANFATURAIND.Text = IND.Text
                CariBordro.ShowBelge(0, "Cari Çıkış Bordrosu", Convert.ToInt32(CARIIND.Text))
                CariBordro.ShowDialog(Me)
                Me.Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If

    End Sub

    Private Sub txtVergiTipi_Click(sender As Object, e As EventArgs) Handles txtVergiTipi.Click
        ' SelectedIndexChanged acts only while this flag is "EVET", so changes to the tax type
        ' made before the editor is clicked are ignored.
        VERGITIPITIKLANDI = "EVET"
    End Sub

    Private Sub txtVergiTipi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtVergiTipi.SelectedIndexChanged
        If VERGITIPITIKLANDI = "EVET" Then
            Dim CmbCari As New OleDb.OleDbConnection("File Name = " + OleHelper.UDLFile)
            Try
                CmbCari.Close()
            Catch ex As Exception

            End Try
            Try


                ' For tax type "G" the user may zero the VAT on every line. With any other type,
                ' or a No answer, only the recalculation below runs.
                If txtVergiTipi.Text = "G" Then
                    Dim Sonuc As DialogResult = MessageBox.Show("KDV Oranları Sıfırlansın mı?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If Sonuc = Windows.Forms.DialogResult.No Then


                    ElseIf Sonuc = Windows.Forms.DialogResult.Yes Then
                        Try
                            ' The spreading steps are reused with a fixed column and value, so the
                            ' column check below always holds for KDV.
                            Dim AlanAdi As String = "KDV"
                            Dim SecilenDeger As String = "0"

                            If AlanAdi = "MIKTAR" Or AlanAdi = "BIRIMFIYAT" Or AlanAdi = "KDV" Or AlanAdi = "ISK1" Or AlanAdi = "ISK2" Or
                        AlanAdi = "ISK3" Or AlanAdi = "OPSIYON" Or AlanAdi = "MASRAF" Then

                                Try
                                    'SECİLİ DEGERİ TUM KALEMLERE YAY

                                    Dim STOKIND As String

                                    Dim BIRIMFIYAT As Decimal
                                    Dim MIKTAR As Decimal
                                    Dim KDV As Decimal
                                    Dim TUTAR As Decimal
                                    Dim ISK1 As Decimal
                                    Dim ISK2 As Decimal
                                    Dim ISK3 As Decimal
                                    Dim OPSIYON As Decimal
                                    Dim MASRAF As Decimal

                                    ' The data rows only (RowCount also counts the new item
                                    ' row). A line whose cells do not convert, or whose UPDATE
                                    ' fails, shows its message, and the next row goes on.
                                    Dim SATIRSAYISIson As Int32 = FATURAGRIDVIEW.DataRowCount - 1

                                    ' The same row loop as the menu spreader, except that one
                                    ' connection is reused across rows and opened and closed for
                                    ' each one.
                                    For i As Int32 = 0 To SATIRSAYISIson Step 1
                                        'SECİLEN DEGERİ YAY
                                        FATURAGRIDVIEW.SetRowCellValue(i, AlanAdi, SecilenDeger)

                                        Try
                                            STOKIND = FATURAGRIDVIEW.GetRowCellValue(i, "IND").ToString()
                                            BIRIMFIYAT = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "BIRIMFIYAT").ToString())
                                            KDV = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "KDV").ToString)

                                            MIKTAR = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "MIKTAR").ToString)
                                            ISK1 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "ISK1").ToString)
                                            ISK2 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "ISK2").ToString)
                                            ISK3 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "ISK3").ToString)
                                            OPSIYON = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "OPSIYON").ToString)
                                            MASRAF = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "MASRAF").ToString)

                                            ' The unit price goes back unchanged. Writing TUTAR
                                            ' into the grid shows the new line amount at once,
                                            ' before HESAPLA.
                                            FATURAGRIDVIEW.SetRowCellValue(i, "BIRIMFIYAT", BIRIMFIYAT)
                                            TUTAR = BIRIMFIYAT * MIKTAR
                                            FATURAGRIDVIEW.SetRowCellValue(i, "TUTAR", TUTAR)

                                            CmbCari.Open()
                                            ' This UPDATE leaves out the delivery and transport
                                            ' columns and writes only the numeric fields, in the
                                            ' order of the ? markers.
                                            Dim Command As New OleDb.OleDbCommand("UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET MIKTAR = ?,BIRIMFIYAT = ?,KDV=?,ISK1=?,ISK2=?,ISK3=?,OPSIYON=?,TUTAR=?,MASRAF=? WHERE IND = ?", CmbCari)
                                            Command.Parameters.AddWithValue("MIKTAR", MIKTAR)
                                            Command.Parameters.AddWithValue("BIRIMFIYAT", BIRIMFIYAT)
                                            Command.Parameters.AddWithValue("KDV", KDV)
                                            Command.Parameters.AddWithValue("ISK1", ISK1)
                                            Command.Parameters.AddWithValue("ISK2", ISK2)
                                            Command.Parameters.AddWithValue("ISK3", ISK3)
                                            Command.Parameters.AddWithValue("OPSIYON", OPSIYON)
                                            Command.Parameters.AddWithValue("TUTAR", TUTAR)
                                            Command.Parameters.AddWithValue("MASRAF", MASRAF)
                                            Command.Parameters.AddWithValue("IND", STOKIND)

                                            Command.ExecuteNonQuery()
                                            CmbCari.Close()
                                        Catch ex As Exception
                                            CmbCari.Close()
                                            MessageBox.Show(ex.Message)
                                        End Try
                                    Next

                                Catch ex As Exception

                                End Try
                            End If
                        Catch ex As Exception

                        End Try
                    End If


                ElseIf txtVergiTipi.Text = "R" Then

                End If

                ' Recalculates for every tax type that passes the flag check, including when the
                ' VAT question was answered No. A non-numeric IND lands in the Catch.
                BELGETIPIBUL()
                HESAPLA(Convert.ToInt32(IND.Text), Me.Text)

            Catch ex As Exception
                CmbCari.Close()

            End Try
        End If
    End Sub

    Private Sub BelgeKopyalaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeKopyalaToolStripMenuItem.Click
        ' The copy dialog receives the type, document id and account id; this form does not reload
        ' after it closes.
        Dim BelgeKopyala As New IF_frmBelgeKopyala
        BelgeKopyala.BELGETIPI.Text = Me.Text
        BelgeKopyala.BELGEIND.Text = IND.Text
        BelgeKopyala.CARIIND.Text = CARIIND.Text
        BelgeKopyala.ShowDialog(Me)
    End Sub

    Private Sub btnBirimSec_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnBirimSec.ButtonClick
        'STOK KARTINDAKİ SATIR KODUNU AL
        Try
            Dim tmpSTOKIND As String
            ' A NULL STOKIND cell throws on ToString and the empty Catch ends the handler. An
            ' empty id also does nothing.
            tmpSTOKIND = FATURAGRIDVIEW.GetFocusedRowCellValue("STOKIND").ToString

            If tmpSTOKIND = "" Then

            Else

                '-----------------------------------------
                ' ALIS - SATIS
                '-----------------------------------------
                Dim tmpAlis As Boolean = Belge.BelgeTipi_ALIS(Me.Text)
                Dim tmpIslemTipi As String = ""
                ' The buy or sell mode comes from the document type and is passed as "ALIS" or
                ' "SATIS", so the unit list shows matching prices.
                If tmpAlis = True Then
                    tmpIslemTipi = "ALIS"
                ElseIf tmpAlis = False Then
                    tmpIslemTipi = "SATIS"
                End If

                Dim frmTumBirimler As New IF_frmTumBirimler
                frmTumBirimler.STOKYENIMI.Text = "ESKI"
                frmTumBirimler.ISLEMTIPI.Text = tmpIslemTipi
                frmTumBirimler.STOKIND.Text = tmpSTOKIND
                frmTumBirimler.TUMBIRIMLERBILGILERI()
                ' The unit dialog is loaded by TUMBIRIMLERBILGILERI before it is shown. Its return
                ' values are read only after an OK result.
                frmTumBirimler.ShowDialog(Me)

                If frmTumBirimler.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' Copies the chosen unit's id, name, price and unit quantity into the focused
                    ' line, then recalculates the document. IND is passed here as text, while
                    ' other calls convert it to Int32.
                    FATURAGRIDVIEW.SetFocusedRowCellValue("BIRIMIND", frmTumBirimler.retBIRIMIND)
                    FATURAGRIDVIEW.SetFocusedRowCellValue("BIRIM", frmTumBirimler.retBIRIMADI)
                    FATURAGRIDVIEW.SetFocusedRowCellValue("BIRIMFIYAT", frmTumBirimler.retBIRIMFIYAT)
                    FATURAGRIDVIEW.SetFocusedRowCellValue("BIRIMMIKTAR", frmTumBirimler.retBIRIMMIKTAR)
                    HESAPLA(Me.IND.Text, Me.Text)
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BirimFiyatDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BirimFiyatDüzenleToolStripMenuItem.Click
        Try
            'STOK KARTINDAKİ SATIR KODUNU AL
            Dim tmpSTOKIND As String
            tmpSTOKIND = FATURAGRIDVIEW.GetFocusedRowCellValue("STOKIND").ToString

            ' Both ids are read before the empty check. A NULL BIRIMIND cell throws here, and the
            ' outer Catch ends the handler.
            Dim tmpBIRIMIND As String = FATURAGRIDVIEW.GetFocusedRowCellValue("BIRIMIND").ToString

            If tmpSTOKIND = "" Then

            Else
                Try
                    Dim frmYeniBirim As New IF_frmYeniBirim
                    frmYeniBirim.STOKIND.Text = tmpSTOKIND
                    frmYeniBirim.BIRIMIND.Text = tmpBIRIMIND
                    ' Loads the existing unit data for this stock and unit before showing it. The
                    ' grid line is not updated from the dialog's result.
                    frmYeniBirim.ESKIBILGILERIGETIR()
                    frmYeniBirim.ShowDialog(Me)

                    If frmYeniBirim.DialogResult = Windows.Forms.DialogResult.OK Then
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ÖrnekŞablonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖrnekŞablonToolStripMenuItem.Click
        SaveFileDialog1.Filter = "XLSX Files (*.xlsx*)|*.xlsx"
        Dim DialogResult As DialogResult = SaveFileDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                Dim FILEPATH As String = SaveFileDialog1.FileName
                ' With no overwrite argument, CopyFile throws when the chosen file already exists,
                ' and the Catch shows the message. On success the copy is opened with the program
                ' associated with .xlsx.
                My.Computer.FileSystem.CopyFile("View/Import/Ornek_Fatura_Sablonu.xlsx", FILEPATH)
                System.Diagnostics.Process.Start(FILEPATH)
            Catch ex As Exception
                MsgBox("Hata : " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub DosyaSeçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DosyaSeçToolStripMenuItem.Click
        Dim BelgeImportForm As New IF_frmExcelBelgeImport
        ' The date text is parsed with the current culture. IND and CARIIND below must hold
        ' integers; if one of these does not convert, the message is shown and no import opens.
        Try
            BelgeImportForm._Tarih = Convert.ToDateTime(txtBelgeTarihi.Text)
            ' The import gets the series and number joined without a separator, for example "A"
            ' and "000123" give "A000123".
            BelgeImportForm._BelgeNo = txtBelgeSeri.Text & txtBelgeNo.Text
            BelgeImportForm._IslemTipi = txtIslemTipi.Text
            BelgeImportForm._EvrakTipi = txtEvrakTipi.Text
            BelgeImportForm._Sube = txtSube.Text
            BelgeImportForm._BelgeTipi = Me.Text

            ' IND and CARIIND must be integers; if either fails to convert, as with the date
            ' above, the message shows and the import does not open.
            BelgeImportForm._BelgeIND = Convert.ToInt32(IND.Text)
            BelgeImportForm._CariIND = Convert.ToInt32(CARIIND.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' After the import dialog closes, whatever its result, the document is recalculated, its
        ' lines reloaded and its totals corrected, in that order.
        BelgeImportForm.ShowDialog(Me)
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
        BELGEKALEMLERIYENILE(True)
        FaturaToplamlariDuzelt()
    End Sub


    Private Sub FATURAGRIDVIEW_KeyDown(sender As Object, e As KeyEventArgs) Handles FATURAGRIDVIEW.KeyDown
        ' Insert opens the stock search only while both the document type editor and the grid are
        ' enabled.
        If txtEvrakTipi.Enabled = True Then
            If FATURAGRIDCONTROL.Enabled = True Then
                'EKLEME
                If (e.KeyCode = Keys.Insert) Then
                    Dim _IF_frmFaturaStokAra As IF_frmFaturaStokAra = New IF_frmFaturaStokAra()
                    _IF_frmFaturaStokAra.BELGETIPI.Text = Me.Text
                    _IF_frmFaturaStokAra.BELGEIND.Text = IND.Text
                    _IF_frmFaturaStokAra.ISLEMTIPI.Text = txtIslemTipi.Text
                    ' YENISTOKAC may already have disposed of the search form, so it is shown only
                    ' if still alive. The lines reload only on an OK result.
                    _IF_frmFaturaStokAra.YENISTOKAC()
                    If Not _IF_frmFaturaStokAra.IsDisposed Then _IF_frmFaturaStokAra.ShowDialog(Me)
                    If _IF_frmFaturaStokAra.DialogResult = System.Windows.Forms.DialogResult.OK Then
                        BELGEKALEMLERIYENILE(True)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub TXT_ALTACIKLAMA_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_ALTACIKLAMA.EditValueChanged
        ' Every edit of the bottom note recalculates the document, with IND converted to Int32.
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
    End Sub
End Class
