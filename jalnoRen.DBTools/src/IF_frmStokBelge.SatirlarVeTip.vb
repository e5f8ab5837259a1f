' Keeps a stock document editor (invoices, slips, waybills, orders, quotes) in step with its
' database rows. It recomputes footer totals from the document's line table, deletes lines
' together with their stock movements, opens a stock picker from the line grid, and works out the
' document type from combo boxes. Me.Text carries the document type throughout:
' Belge.BelgeTipi_TABLO turns it into the table stem for the TBL…BASLIK header and TBL…HAREKET
' line tables, and Me.IND.Text is the document key. After lines are deleted the calls run in this
' order: BELGETIPIBUL, HESAPLA, BELGEKALEMLERIYENILE, FaturaToplamlariDuzelt. Most combo handlers
' call HESAPLA with Convert.ToInt32(Me.IND.Text), so IND must hold an integer or the handler
' throws.
Imports System.Data.OleDb
Imports System.ServiceModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraBars


Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the footer text boxes from one aggregate query over the document's lines. Any failure,
    ''' including a bad query or a missing header row, is swallowed and leaves the boxes as they
    ''' were.
    ''' </summary>
    Public Sub BelgeAltToplamlariHesapla()
        Try
            Dim dt As New DataTable
            ' Each line is first reduced by the header's footer discount rate and then taxed.
            ' Example: GERCEKTOPLAM 100, ALTISKORAN 10 and KDV 18 give ALTISKTUTAR 10 and
            ' ENGERCEKTOPLAM 90. For a non-'Perakende' type, KDVDAHILTUTAR is 90 × 1.18 = 106.20
            ' and KDVTUTAR is 16.20. For 'Perakende' the 90 already includes tax, so KDVDAHILTUTAR
            ' stays 90 and KDVTUTAR is 90 − 90/1.18 ≈ 13.73. TOPLAMISKONTO adds the footer
            ' discount to the per-line discount TUTAR − GERCEKTOPLAM.
            dt = OleHelper.GetDataTable("DECLARE @ISLEMTIPI VARCHAR(50)		= (SELECT TOP 1 ISLEMTIPI FROM TBL" + Belge.BelgeTipi_TABLO(Me.Text) + "BASLIK WHERE IND = '" + Me.IND.Text.Replace("'", "''") + "') " +
                                        "DECLARE @ALTISKORAN DECIMAL(18,4)	= (SELECT TOP 1 ALTISKORAN FROM TBL" + Belge.BelgeTipi_TABLO(Me.Text) + "BASLIK WHERE IND = '" + Me.IND.Text.Replace("'", "''") + "') " +
                                        " " +
                                        "SELECT  " +
                                        " " +
                                        "ISNULL(SUM(MASRAF),0) AS TOPLAMMASRAF " +
                                        ",SUM(GERCEKTOPLAM) AS TOPLAMGERCEKTOPLAM " +
                                        ",ISNULL(SUM(TUTAR),0) AS TOPLAM " +
                                        ",SUM(TUTAR)-SUM(GERCEKTOPLAM) AS KALEMISKONTO " +
                                        ",AVG(ALTISKORAN) AS ALTISKORAN " +
                                        ",SUM(ALTISKTUTAR) AS ALTISKTUTAR " +
                                        ",ISNULL(SUM(ALTISKTUTAR)+(SUM(TUTAR)-SUM(GERCEKTOPLAM)),0) AS TOPLAMISKONTO " +
                                        ",ISNULL(SUM(ENGERCEKTOPLAM),0) AS ARATOPLAM " +
                                        ",ISNULL(SUM(KDVTUTAR),0) AS KDVTUTAR " +
                                        ",ISNULL(SUM(KDVDAHILTUTAR),0) AS GENELTOPLAM " +
                                        " FROM   " +
                                        "( " +
                                        "SELECT  " +
                                        " MASRAF " +
                                        ",TUTAR " +
                                        ",GERCEKTOPLAM " +
                                        ",@ALTISKORAN AS ALTISKORAN " +
                                        ",(GERCEKTOPLAM*@ALTISKORAN)/100 AS ALTISKTUTAR " +
                                        ",GERCEKTOPLAM-((GERCEKTOPLAM*@ALTISKORAN)/100) AS ENGERCEKTOPLAM " +
                                        ",CASE WHEN @ISLEMTIPI = 'Perakende' THEN (GERCEKTOPLAM-((GERCEKTOPLAM*@ALTISKORAN)/100)) - ((GERCEKTOPLAM-((GERCEKTOPLAM*@ALTISKORAN)/100)) / ((KDV/100)+1)) " +
                        "ELSE ((GERCEKTOPLAM-((GERCEKTOPLAM*@ALTISKORAN)/100)) * ((KDV/100)+1)) - (GERCEKTOPLAM-((GERCEKTOPLAM*@ALTISKORAN)/100)) END AS KDVTUTAR " +
                        ",((KDV/100)+1) AS KDVORANI " +
                        ",CASE WHEN @ISLEMTIPI = 'Perakende' THEN GERCEKTOPLAM-((GERCEKTOPLAM*@ALTISKORAN)/100) ELSE ((GERCEKTOPLAM-((GERCEKTOPLAM*@ALTISKORAN)/100)) * ((KDV/100)+1)) END AS KDVDAHILTUTAR " +
                        " FROM TBL" + Belge.BelgeTipi_TABLO(Me.Text) + "HAREKET AS HR WHERE BELGEIND = '" + Me.IND.Text.Replace("'", "''") + "' " +
                                        ") AS Q" _
                                                            , "Tablo")

            ' An aggregate query with no GROUP BY always returns exactly one row, so this loop
            ' runs once. With no lines the sums are NULL, and the totals shown in the boxes come
            ' back as 0 through ISNULL.
            For Each Row In dt.Rows
                Try
                    ' Works the footer discount percent back out of the amount typed in
                    ' txtAltIskTutar, which simplifies to amount/brut × 100. Example: brut 200 and
                    ' amount 30 give (170/200 × 100 − 100) × −1 = 15.00. With no lines
                    ' TOPLAMGERCEKTOPLAM is NULL, and with a zero brut the division throws. In
                    ' both cases the catch leaves txtAltIskOran unchanged and the other totals are
                    ' still written.
                    Dim yenisatioran As Decimal = 0.0
                    Dim brutTutar As Decimal = Convert.ToDecimal(Row("TOPLAMGERCEKTOPLAM"))

                    yenisatioran = ((((brutTutar - Convert.ToDecimal(txtAltIskTutar.Text)) / (brutTutar)) * 100) - 100) * -1

                    txtAltIskOran.Text = yenisatioran.ToString("n2")
                Catch ex As Exception
                End Try


                ' Every total is formatted with "n2", which means two decimals with the current
                ' culture's group separators.
                Me.txtAltMasraf.Text = Convert.ToDecimal(Row("TOPLAMMASRAF")).ToString("n2")
                Me.txtAnaToplam.Text = Convert.ToDecimal(Row("TOPLAM")).ToString("n2")
                Me.TxtToplamIskonto.Text = Convert.ToDecimal(Row("TOPLAMISKONTO")).ToString("n2")
                Me.txtAraToplam.Text = Convert.ToDecimal(Row("ARATOPLAM")).ToString("n2")
                Me.txtToplamKDV.Text = Convert.ToDecimal(Row("KDVTUTAR")).ToString("n2")
                Me.txtGenelToplam.Text = Convert.ToDecimal(Row("GENELTOPLAM")).ToString("n2")

                Try
                    ' Per-line discount percent is (1 − GERCEKTOPLAM/TOPLAM) × 100. Example:
                    ' TOPLAM 250 and GERCEKTOPLAM 200 give 20.00. With no lines TOPLAM comes back
                    ' as 0 and the division throws. The throw also skips the next line, so both
                    ' line-discount boxes keep their previous values.
                    Me.txtToplamKalemIskOran.Text = (((((Convert.ToDecimal(Row("TOPLAMGERCEKTOPLAM")) / Convert.ToDecimal(Row("TOPLAM"))) * 100) - 100) * -1)).ToString("n2")
                    Me.txtToplamKalemIskTutar.Text = Convert.ToDecimal(Row("KALEMISKONTO")).ToString("n2")
                Catch ex As Exception
                End Try

            Next


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the focused row when its IND cell is empty. If the cell is Nothing, ToString throws
    ''' and bARKODIND stays Nothing, and VB treats Nothing = "" as True, so such a row is deleted as
    ''' well.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles FATURAGRIDVIEW.ValidateRow
        Dim bARKODIND As String

        Try
            bARKODIND = FATURAGRIDVIEW.GetFocusedRowCellValue("IND").ToString
        Catch ex As Exception
        End Try
        If bARKODIND = "" Then
            FATURAGRIDVIEW.DeleteRow(FATURAGRIDVIEW.FocusedRowHandle)
        Else
        End If
    End Sub

    Private Sub btnKAPAT_Click(sender As Object, e As EventArgs) Handles btnKAPAT.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the stock search dialog for the focused grid cell. It does nothing while lblBelgeKilit
    ''' is visible. Otherwise the dialog is always followed by a reload of the document lines, even
    ''' when opening it threw.
    ''' </summary>
    Public Sub STOKARABUTONU()
        If lblBelgeKilit.Visible = True Then
        Else
            Try
                Dim x As New IF_frmFaturaStokAra
                x.ISLEMTIPI.Text = txtIslemTipi.Text
                ' The document key, type, current account and its three discount fields are copied
                ' to the picker only while a cell editor is open. The editor's text moves into
                ' BARKODLBL and the editor is emptied. With no editor open, BARKODLBL keeps
                ' whatever it held from an earlier call.
                If FATURAGRIDVIEW.ActiveEditor IsNot Nothing Then
                    x.BELGEIND.Text = Me.IND.Text
                    x.BELGETIPI.Text = Me.Text
                    x.CARIISK1.Text = CARIISK1.Text
                    x.CARIISK2.Text = CARIISK2.Text
                    x.CARIISK3.Text = CARIISK3.Text
                    x.CARIIND.Text = CARIIND.Text
                    x.ISLEMTIPI.Text = txtIslemTipi.Text


                    Try
                        Dim bRKDEG As String = FATURAGRIDVIEW.EditingValue.ToString
                        BARKODLBL.Text = bRKDEG
                        If bRKDEG <> "" Then
                            FATURAGRIDVIEW.EditingValue = ""
                        End If
                    Catch ex As Exception
                        ' EditingValue being Nothing makes ToString throw, which lands here with
                        ' an empty search text.
                        BARKODLBL.Text = ""
                    End Try
                End If

                ' In the BARKOD column an empty text lists all stock and any other text searches
                ' by barcode. STOKKODU and MALINCINSI search by the text even when it is empty. A
                ' focus on any other column starts no search and just shows the dialog.
                If FATURAGRIDVIEW.FocusedColumn.FieldName = "BARKOD" Then
                    If BARKODLBL.Text = "" Then
                        x.STOKLISTESINIYENILE()
                    Else
                        x.BARKODILEARA(BARKODLBL.Text)
                    End If
                ElseIf FATURAGRIDVIEW.FocusedColumn.FieldName = "STOKKODU" Then
                    x.STOKKODUILEARA(BARKODLBL.Text)
                ElseIf FATURAGRIDVIEW.FocusedColumn.FieldName = "MALINCINSI" Then
                    x.MALINCINSIILEARA(BARKODLBL.Text)
                End If

                If Not x.IsDisposed Then x.ShowDialog(Me) ' a hit added at once has closed it; Mono would disable this form showing it
                If x.DialogResult = Windows.Forms.DialogResult.OK Then
                End If
            Catch ex As Exception
            End Try
            BELGEKALEMLERIYENILE(True)
        End If
    End Sub

    ''' <summary>
    ''' Only a row whose BIRIM cell is empty or unreadable reacts to Enter by opening the picker.
    ''' Rows that already carry a unit are left alone.
    ''' </summary>
    Private Sub btnStokSec_KeyDown(sender As Object, e As KeyEventArgs) Handles btnStokSec.KeyDown
        Dim RowIndex As Integer = FATURAGRIDVIEW.FocusedRowHandle
        Dim satirBirimi As String
        Try
            satirBirimi = (FATURAGRIDVIEW.GetRowCellValue(RowIndex, FATURAGRIDVIEW.Columns("BIRIM").ToString))
        Catch ex As Exception
            satirBirimi = ""
        End Try
        If satirBirimi = "" Then
            If e.KeyCode = Keys.Enter Then
                STOKARABUTONU()
                If e.KeyCode = Keys.Down Then
                    Dim bRKDEG As String = FATURAGRIDVIEW.EditingValue.ToString
                    BARKODLBL.Text = bRKDEG
                    If bRKDEG <> "" Then
                        FATURAGRIDVIEW.EditingValue = ""
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The picker opens only for rows without a BIRIM value. The line reload below runs in either
    ''' case, so after the picker it runs a second time.
    ''' </summary>
    Private Sub btnStokSec_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStokSec.ButtonClick
        Dim RowIndex As Integer = FATURAGRIDVIEW.FocusedRowHandle
        Dim satirBirimi As String
        Try
            satirBirimi = (FATURAGRIDVIEW.GetRowCellValue(RowIndex, FATURAGRIDVIEW.Columns("BIRIM").ToString))
        Catch ex As Exception
            satirBirimi = ""
        End Try

        If satirBirimi = "" Then
            STOKARABUTONU()
        End If
        BELGEKALEMLERIYENILE(True)
    End Sub

    ''' <summary>
    ''' Deletes one document line, then deals with its stock movements, matched by document key,
    ''' line key and document type. A failed line delete is swallowed silently, while failures in
    ''' the stock-movement step are shown in a message box.
    ''' </summary>
    Public Sub BelgeSatirSil(_SatirIND As Integer,
                             _BelgeIND As Integer,
                             _BelgeTipi As String)
        Try
            OleHelper.ExecSQL("DELETE FROM TBL" & Belge.BelgeTipi_TABLO(_BelgeTipi) & "HAREKET WHERE " & "IND = '" & _SatirIND & "'")
        Catch ex As Exception
        End Try

        Try
            ' When ALTBELGETIPI is "Satış İrsaliyesi", the movements are not deleted. They are
            ' re-pointed to the waybill held in ALTBELGEIND, so the stock effect remains under
            ' that waybill. A Nothing ALTBELGEIND is written as an empty key.
            If ALTBELGETIPI = "Satış İrsaliyesi" Then
                Try
                    OleHelper.ExecSQL("UPDATE TBLSTOKHAREKETLERI SET BELGETIPI = 'Satış İrsaliyesi', BELGEIND = '" & If(ALTBELGEIND, "").Replace("'", "''") & "' WHERE BELGEIND = '" & _BelgeIND & "' AND SATIRIND = '" & _SatirIND & "' AND BELGETIPI = '" & If(_BelgeTipi, "").Replace("'", "''") & "'")
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            Else
                Try
                    OleHelper.ExecSQL("DELETE FROM TBLSTOKHAREKETLERI" & " where " & "BELGEIND = '" & _BelgeIND & "' AND SATIRIND = '" & _SatirIND & "' AND BELGETIPI = '" & If(_BelgeTipi, "").Replace("'", "''") & "'")
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes every selected line from the database first, then from the grid, then recomputes
    ''' type, totals, lines and invoice totals in that order.
    ''' </summary>
    Private Sub SeçiliSatırlarıSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeçiliSatırlarıSilToolStripMenuItem.Click
        Dim Tepki As DialogResult
        Tepki = MessageBox.Show("Seçilen Satır(ları) Silmek İstediğinizden Emin misiniz?", "Satır Sil?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Tepki = Windows.Forms.DialogResult.Yes Then
            Try
                Dim RowNo As New Integer()
                ' Row handles are collected up front and the grid rows are deleted only after the
                ' loop, so the handles stay valid while each IND is read. A selected row with no
                ' IND makes Convert.ToInt32 throw. The message box then appears with earlier rows
                ' already deleted from the database but still shown in the grid.
                Dim RowIndices As Integer() = FATURAGRIDVIEW.GetSelectedRows()
                For Each RowNo In RowIndices
                    Dim _INDID As New Integer()
                    _INDID = Convert.ToInt32(FATURAGRIDVIEW.GetRowCellValue(RowNo, FATURAGRIDVIEW.Columns("IND").ToString))
                    BelgeSatirSil(Convert.ToInt32(_INDID), Convert.ToInt32(Me.IND.Text), Me.Text)
                Next RowNo
                FATURAGRIDVIEW.DeleteSelectedRows()
                BELGETIPIBUL()
                HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
                BELGEKALEMLERIYENILE(True)
                FaturaToplamlariDuzelt()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        ElseIf Tepki = Windows.Forms.DialogResult.No Then
        End If
    End Sub

    ''' <summary>
    ''' Any add or removal of grid rows triggers a full recalculation of the document.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_RowCountChanged(sender As Object, e As EventArgs) Handles FATURAGRIDVIEW.RowCountChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
    End Sub

    ''' <summary>
    ''' Derives the working document type FATURATIPI from BELGETIPISTR, txtEvrakTipi and
    ''' txtVergiTipi, then makes it the form caption. Within invoice and slip families, "R" picks
    ''' the invoice name and "G" picks the slip name. A non-"Normal" evidence type picks the
    ''' "(İade)" variant. Example: "Alış Faturası" with a non-Normal type and "G" becomes "Giriş
    ''' Fişi (İade)". A combination that matches no branch leaves FATURATIPI unchanged.
    ''' </summary>
    Public Function BELGETIPIBUL() As String
        If BELGETIPISTR.Text = "Satış Faturası" Or BELGETIPISTR.Text = "Satış Faturası (İade)" Or BELGETIPISTR.Text = "Çıkış Fişi" Or BELGETIPISTR.Text = "Çıkış Fişi (İade)" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Satış Faturası"
                ElseIf txtVergiTipi.Text = "G" Then
                    FATURATIPI = "Çıkış Fişi"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    ' In the non-Normal branches FATURATIPI must already hold a value, because
                    ' Contains is called on it. A type that already is the matching return type is
                    ' kept as it is.
                    If FATURATIPI.Contains("Satış Faturası (İade)") Then
                    Else
                        FATURATIPI = "Satış Faturası (İade)"
                    End If

                ElseIf txtVergiTipi.Text = "G" Then
                    If FATURATIPI.Contains("Çıkış Fişi (İade)") Then
                    Else
                        FATURATIPI = "Çıkış Fişi (İade)"
                    End If
                End If
            End If

        End If

        If BELGETIPISTR.Text = "Alış Faturası" Or BELGETIPISTR.Text = "Alış Faturası (İade)" Or BELGETIPISTR.Text = "Giriş Fişi" Or BELGETIPISTR.Text = "Giriş Fişi (İade)" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Alış Faturası"
                ElseIf txtVergiTipi.Text = "G" Then
                    FATURATIPI = "Giriş Fişi"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    If FATURATIPI.Contains("Alış Faturası (İade)") Then
                    Else
                        FATURATIPI = "Alış Faturası (İade)"
                    End If

                ElseIf txtVergiTipi.Text = "G" Then
                    If FATURATIPI.Contains("Giriş Fişi (İade)") Then
                    Else
                        FATURATIPI = "Giriş Fişi (İade)"
                    End If
                End If
            End If

        End If

        If BELGETIPISTR.Text = "Satış İrsaliyesi" Or BELGETIPISTR.Text = "Satış İrsaliyesi (İade)" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Satış İrsaliyesi"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    ' The waybill families check for the bare "(İade)" substring, so any current
                    ' type containing it is kept as it is.
                    If FATURATIPI.Contains("(İade)") Then
                    Else
                        FATURATIPI = "Satış İrsaliyesi (İade)"
                    End If
                End If
            End If
        End If

        If BELGETIPISTR.Text = "Alış İrsaliyesi" Or BELGETIPISTR.Text = "Alış İrsaliyesi (İade)" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Alış İrsaliyesi"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    If FATURATIPI.Contains("(İade)") Then
                    Else
                        FATURATIPI = "Alış İrsaliyesi (İade)"
                    End If
                End If
            End If
        End If



        ' Orders and quotes map to their own name whatever the evidence type is, but only when the
        ' tax type is "R".
        If BELGETIPISTR.Text = "Alınan Sipariş" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Alınan Sipariş"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Alınan Sipariş"
                End If
            End If
        End If

        If BELGETIPISTR.Text = "Verilen Sipariş" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Verilen Sipariş"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Verilen Sipariş"
                End If
            End If
        End If

        If BELGETIPISTR.Text = "Alınan Teklif" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Alınan Teklif"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Alınan Teklif"
                End If
            End If
        End If

        If BELGETIPISTR.Text = "Verilen Teklif" Then
            If txtEvrakTipi.Text = "Normal" Then
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Verilen Teklif"
                End If
            Else
                If txtVergiTipi.Text = "R" Then
                    FATURATIPI = "Verilen Teklif"
                End If
            End If
        End If

        ' Cash invoices copy BELGETIPISTR directly and ignore both the evidence and the tax
        ' combos.
        If BELGETIPISTR.Text = "Peşin Satış Faturası" Or BELGETIPISTR.Text = "Peşin İade Faturası" Then
            FATURATIPI = BELGETIPISTR.Text
        End If


        ' Every other method reads the document type from Me.Text, so table names, the series
        ' lookup and HESAPLA all follow this assignment.
        Me.Text = FATURATIPI
        ' A series is looked up only when none is set yet. CInt needs CARIIND to hold a number,
        ' otherwise this throws.
        If txtBelgeSeri.Text = "" Then
            txtBelgeSeri.Text = Belge.BELGESERIBUL(Me.Text, CInt(Me.CARIIND.Text), txtSube.Text)
        End If
        Return FATURATIPI
    End Function

    ''' <summary>
    ''' Changing the evidence type switches between normal and return variants, so the type is
    ''' derived again.
    ''' </summary>
    Private Sub txtEvrakTipi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtEvrakTipi.SelectedIndexChanged
        BELGETIPIBUL()
    End Sub

    Private Sub txtParaBirimi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtParaBirimi.SelectedIndexChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
    End Sub

    Private Sub txtSube_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtSube.SelectedIndexChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
        ' The series depends on the branch, so it is looked up again while no document number has
        ' been given yet. Once a number exists, the series is kept.
        If txtBelgeNo.Text = "" Then
            txtBelgeSeri.Text = Belge.BELGESERIBUL(Me.Text, CInt(Me.CARIIND.Text), txtSube.Text)
        End If
    End Sub

    Private Sub txtPersonelAdi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtPersonelAdi.SelectedIndexChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
    End Sub

    Private Sub txtOK1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOK1.SelectedIndexChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
    End Sub

    Private Sub txtOK2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOK2.SelectedIndexChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
    End Sub

    Private Sub txtOK3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOK3.SelectedIndexChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
    End Sub

    ''' <summary>
    ''' An exchange-rate edit changes converted amounts, so the document is recalculated just as it
    ''' is for the currency combo.
    ''' </summary>
    Private Sub txtKurORJ_EditValueChanged(sender As Object, e As EventArgs) Handles txtKurORJ.EditValueChanged
        HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
    End Sub


End Class
