' Turns the stock document shown on this form into a new document of another type (invoice, order
' or waybill), and adds a few keyboard, label and timer handlers. Each conversion menu handler
' maps the form caption to a target type, asks for confirmation and calls fncBelgelendir.
' fncBelgelendir reads this document's header and lines from tables chosen by the caption and
' passes them to Belge.StokBelgeOlustur. A positive IND back from it means success: the new header
' is linked to this source, the user may open it through Belge.ShowBelge, and this form closes.
' FaturaToplamlariDuzelt rewrites the grid's quantity cells and then recomputes the footer totals.
Imports DevExpress.XtraGrid.Views.Base
Imports System.Windows.Forms
Imports System.Windows

Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Tanımlamalar"


    ''' <summary>
    ''' Ctrl+F1 fetches grid totals and F3 toggles the grid's find panel. The F1 test masks modifier
    ''' bits off the key code, then requires the modifiers to be exactly Control, so Ctrl+Shift+F1
    ''' does nothing. The F3 test ignores modifiers.
    ''' </summary>
    Private Sub IF_frmStokBelge_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode And Keys.KeyCode) = Keys.F1 AndAlso ((e.Modifiers = Keys.Control)) Then
            GridToplamlariGetir()
        End If
        If e.KeyCode = Keys.F3 Then
            If FATURAGRIDVIEW.IsFindPanelVisible Then
                FATURAGRIDVIEW.HideFindPanel()
            Else
                FATURAGRIDVIEW.ShowFindPanel()

            End If


        End If

    End Sub

    ''' <summary>
    ''' Footer totals are recomputed only when Enter is pressed in txtAltIskTutar, not as each
    ''' character is typed.
    ''' </summary>
    Private Sub txtAltIskTutar_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtAltIskTutar.KeyDown
        If e.KeyCode = Keys.Enter Then
            BelgeAltToplamlariHesapla()
        End If
    End Sub

    ''' <summary>
    ''' Clicking lblBelgeKilit raises AltBelgelerToolStripMenuItem1's click, so both run one action.
    ''' </summary>
    Private Sub lblBelgeKilit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblBelgeKilit.Click
        AltBelgelerToolStripMenuItem1.PerformClick()
    End Sub


    ''' <summary>
    ''' Each tick closes the form, and any exception from Close is swallowed, so an error while
    ''' closing is not shown.
    ''' </summary>
    Private Sub tmrBelgeYenile_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrBelgeYenile.Tick
        Try
            Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FaturalaştırToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FaturalaştırToolStripMenuItem.Click

        Try
            Dim OlusturulacakBelge As String = ""
            ' Purchase-side captions (received quote, placed order, purchase waybill, returned
            ' sales waybill) become a purchase invoice. Sales-side captions become a sales
            ' invoice.
            If Me.Text = "Alınan Teklif" Or Me.Text = "Verilen Sipariş" Or Me.Text = "Alış İrsaliyesi" Or Me.Text = "Satış İrsaliyesi (İade)" Then
                OlusturulacakBelge = "Alış Faturası"
            ElseIf Me.Text = "Verilen Teklif" Or Me.Text = "Alınan Sipariş" Or Me.Text = "Satış İrsaliyesi" Or Me.Text = "Alış İrsaliyesi (İade)" Then
                OlusturulacakBelge = "Satış Faturası"
            End If

            Dim MB As DialogResult = MessageBox.Show("Belgeyi Faturalaştırmak İstediğinizden Emin misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If MB = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            If MB = Windows.Forms.DialogResult.Yes Then
                ' fncBelgelendir returns the new IND. A value of 0 means it failed and has already
                ' shown its own message, so the form stays open.
                Dim NFA As Integer = Me.fncBelgelendir(OlusturulacakBelge)
                If NFA > 0 Then

                    Dim MB2 As DialogResult = MessageBox.Show("Belge Başarıyla Oluşturuldu Görüntülemek İster misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If MB2 = Windows.Forms.DialogResult.No Then
                    ElseIf MB2 = Windows.Forms.DialogResult.Yes Then
                        jalnoRen.DBTools.Belge.ShowBelge(OlusturulacakBelge, CInt(NFA), Me.CARIIND.Text, False)
                    End If

                    ' After a successful conversion the form closes whether or not the user chose
                    ' to view the new document. ShowBelge opens that document with this form's
                    ' CARIIND.
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox("Belgelendirme Hatası! - " & ex.Message)
        End Try
    End Sub

    Private Sub SiparişleştirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SiparişleştirToolStripMenuItem.Click
        Try
            Dim OlusturulacakBelge As String = ""
            ' Only quotes can become orders: a received quote becomes a placed order and a given
            ' quote becomes a received order. The remaining flow matches the invoicing handler.
            If Me.Text = "Alınan Teklif" Then
                OlusturulacakBelge = "Verilen Sipariş"
            ElseIf Me.Text = "Verilen Teklif" Then
                OlusturulacakBelge = "Alınan Sipariş"
            End If
            Dim MB As DialogResult = MessageBox.Show("Belgeyi Siparişleştirmek İstediğinizden Emin misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If MB = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            If MB = Windows.Forms.DialogResult.Yes Then
                Dim NFA As Integer = Me.fncBelgelendir(OlusturulacakBelge)
                If NFA > 0 Then
                    Dim MB2 As DialogResult = MessageBox.Show("Belge Başarıyla Oluşturuldu Görüntülemek İster misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If MB2 = Windows.Forms.DialogResult.No Then
                    ElseIf MB2 = Windows.Forms.DialogResult.Yes Then
                        jalnoRen.DBTools.Belge.ShowBelge(OlusturulacakBelge, CInt(NFA), Me.CARIIND.Text, False)
                    End If
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox("Belgelendirme Hatası! - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies this document's header and lines into a new document of type _OlusturulacakBelge.
    ''' Returns the new IND, or 0 when nothing was created or the new document could not be locked
    ''' and linked to this one; every failure is reported in a message box.
    ''' </summary>
    Public Function fncBelgelendir(ByVal _OlusturulacakBelge As String) As Integer

        Try
            Dim BELGEBASLIKTABLE As New DataTable
            ' Table names are built as TBL + BelgeTipi_TABLO(caption) + BASLIK or HAREKET, so this
            ' form's caption decides which tables are read. Doubling single quotes keeps each
            ' value inside its SQL literal, e.g. O'K becomes 'O''K'. The header row must match
            ' both IND and CARIIND.
            BELGEBASLIKTABLE = OleHelper.GetDataTable("SELECT * FROM TBL" & jalnoRen.DBTools.Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = '" & IND.Text.Replace("'", "''") & "' AND CARIIND = '" & Me.CARIIND.Text.Replace("'", "''") & "'", "Tablo")
            If BELGEBASLIKTABLE.Rows.Count > 0 Then
                Dim DR As Object
                For Each DR In BELGEBASLIKTABLE.Rows
                    Dim BELGEHAREKETTABLE As New DataTable
                    ' Lines are read by this form's IND, not by a value from the header row, so
                    ' every header row would get the same lines.
                    BELGEHAREKETTABLE = OleHelper.GetDataTable("SELECT * FROM TBL" & jalnoRen.DBTools.Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET WHERE BELGEIND = '" & IND.Text.Replace("'", "''") & "'", "Tablo")
                    If BELGEHAREKETTABLE.Rows.Count > 0 Then
                        Dim BELGEHAREKETLIST As New List(Of Model_StokBelgeHareket)
                        Dim DRH As Object
                        For Each DRH In BELGEHAREKETTABLE.Rows
                            Dim BelgeHareket As New Model_StokBelgeHareket
                            BelgeHareket.ACIKLAMA = DRH("ACIKLAMA").ToString
                            BelgeHareket.BARKOD = DRH("BARKOD").ToString
                            BelgeHareket.BIRIM = DRH("BIRIM").ToString
                            BelgeHareket.BIRIMFIYAT = Convert.ToDecimal(DRH("BIRIMFIYAT").ToString)
                            BelgeHareket.BIRIMIND = CInt(DRH("BIRIMIND").ToString)
                            BelgeHareket.BIRIMMIKTAR = Convert.ToDecimal(DRH("BIRIMMIKTAR").ToString)
                            ' INDIRIM, MASRAFKDV, MASRAF and OPSIYON each sit in their own Try, so
                            ' a missing column or a NULL (whose ToString is empty and fails to
                            ' convert) leaves the model's default. The other numeric fields have
                            ' no such guard: a NULL there aborts the whole copy through the outer
                            ' Catch, and 0 is returned.
                            Try
                                BelgeHareket.INDIRIM = Convert.ToDecimal(DRH("INDIRIM").ToString)
                            Catch ex As Exception

                            End Try
                            BelgeHareket.ISK1 = Convert.ToDecimal(DRH("ISK1").ToString)
                            BelgeHareket.ISK2 = Convert.ToDecimal(DRH("ISK2").ToString)
                            BelgeHareket.ISK3 = Convert.ToDecimal(DRH("ISK3").ToString)
                            BelgeHareket.KDV = Convert.ToDecimal(DRH("KDV").ToString)
                            BelgeHareket.MALINCINSI = DRH("MALINCINSI").ToString
                            Try
                                BelgeHareket.MASRAFKDV = Convert.ToDecimal(DRH("MASRAFKDV").ToString)
                            Catch ex As Exception

                            End Try
                            Try
                                BelgeHareket.MASRAF = Convert.ToDecimal(DRH("MASRAF").ToString)
                            Catch ex As Exception

                            End Try
                            BelgeHareket.MIKTAR = Convert.ToDecimal(DRH("MIKTAR").ToString)
                            Try
                                BelgeHareket.OPSIYON = Convert.ToDecimal(DRH("OPSIYON").ToString)
                            Catch ex As Exception

                            End Try
                            BelgeHareket.STOKIND = CInt(DRH("STOKIND").ToString)
                            BelgeHareket.STOKKODU = DRH("STOKKODU").ToString
                            Try
                                ' TESLIMTARIHI is not copied from the source line; it is set to
                                ' the current time.
                                BelgeHareket.TESLIMTARIHI = Date.Now
                            Catch ex As Exception

                            End Try

                            BELGEHAREKETLIST.Add(BelgeHareket)
                        Next

                        ' BA stays False for Toptan and for any other ISLEMTIPI value; only
                        ' Perakende sets it True.
                        Dim BA As Boolean = False

                        If DR("ISLEMTIPI") = "Toptan" Then
                            BA = False
                        ElseIf DR("ISLEMTIPI") = "Perakende" Then
                            BA = True
                        End If

                        Try
                            Dim KASA As String = ""

                            ' CStr throws on a NULL KASA, so this Catch turns it into an empty
                            ' string instead of failing the copy.
                            Try
                                KASA = CStr(DR("KASA"))
                            Catch ex As Exception
                                KASA = ""
                            End Try

                            ' Header fields and totals are passed through unchanged, so the new
                            ' document carries the source's totals rather than recalculated ones.
                            ' Three string arguments are passed empty, and the creator is the
                            ' current OleHelper user. A positive return is the new document's IND.
                            Dim BELGEIND As Integer = jalnoRen.DBTools.Belge.StokBelgeOlustur(BELGEHAREKETLIST, _OlusturulacakBelge, Convert.ToDateTime(DR("BELGETARIHI")), Me.CARIIND.Text, "", DR("SUBE"), BA, "", "", Convert.ToDecimal(DR("BELGEKURU")), DR("PARABIRIMI"), KASA, DR("OK1"), DR("OK2"), DR("OK3"), DR("PERSONEL"), DR("ACIKLAMA"), OleHelper.UserName.ToString, Convert.ToDecimal(DR("TOPLAM")), Convert.ToDecimal(DR("TOPLAMISKONTO")), Convert.ToDecimal(DR("ARATOPLAM")), Convert.ToDecimal(DR("TOPLAMKDV")), Convert.ToDecimal(DR("GENELTOPLAM")), Convert.ToDecimal(DR("ALTISKORAN")), Convert.ToDecimal(DR("ALTISKTUTAR")))

                            If BELGEIND > 0 Then
                                Try
                                    ' This update targets the new document's header, not the
                                    ' source. It sets KILIT and stores the source IND, the series
                                    ' and number joined (e.g. "A" + "123" gives "A123"), and the
                                    ' source date as yyyy-MM-dd. A failure here is reported in a
                                    ' message box and 0 is returned.
                                    OleHelper.ExecSQL("UPDATE TBL" & jalnoRen.DBTools.Belge.BelgeTipi_TABLO(_OlusturulacakBelge) & "BASLIK SET KILIT = 1, ALTBELGEIND = '" & Me.IND.Text.Replace("'", "''") & "',ALTBELGENO = '" & Me.txtBelgeSeri.Text.Replace("'", "''") & Me.txtBelgeNo.Text.Replace("'", "''") & "', ALTBELGETARIHI = '" & Convert.ToDateTime(Me.txtBelgeTarihi.Text).ToString("yyyy-MM-dd") & "' WHERE IND = '" & BELGEIND & "' AND FATURATIPI = '" & _OlusturulacakBelge.Replace("'", "''") & "'")
                                    ' This runs only if the update above succeeded. The
                                    ' parameterised call stores this form's caption as
                                    ' ALTBELGETIPI on the new header, which records the type it
                                    ' was made from.
                                    SQLCalistir("UPDATE TBL" & jalnoRen.DBTools.Belge.BelgeTipi_TABLO(_OlusturulacakBelge) & "BASLIK SET ALTBELGETIPI = ? WHERE IND = ?", Me.Text, CStr(BELGEIND))
                                Catch ex As Exception
                                    MsgBox("Belge Oluşturulamadı! - " & ex.Message.ToString)
                                    Return 0
                                End Try

                                ' The first header row that yields a document ends the function
                                ' with its IND, and any remaining rows are not processed.
                                fncBelgelendir = BELGEIND
                                Exit Function
                            Else
                                ' A non-positive IND is shown and the loop moves on. If no row
                                ' succeeds, the function ends without an assignment and returns 0.
                                MsgBox("Belge Oluşturulamadı! - " & BELGEIND)
                            End If

                        Catch ex As Exception
                            MsgBox("Belge Oluşturulamadı! - " & ex.Message.ToString)
                        End Try

                    Else
                        MsgBox("Belge Hareket Bulunamadı!")
                    End If
                Next
            Else
                MsgBox("Belge Başlık Bulunamadı!")
            End If
        Catch ex As Exception
            ' Any exception not caught nearer, including a failed line conversion, is shown as its
            ' raw message and 0 is returned.
            MsgBox(ex.Message.ToString)
        End Try

    End Function

    Private Sub İrsaliyeleştirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles İrsaliyeleştirToolStripMenuItem.Click
        Try
            Dim OlusturulacakBelge As String = ""
            ' Quotes and orders become waybills. A received quote or placed order gives a purchase
            ' waybill, and a given quote or received order gives a sales waybill.
            If Me.Text = "Alınan Teklif" Or Me.Text = "Verilen Sipariş" Then
                OlusturulacakBelge = "Alış İrsaliyesi"
            ElseIf Me.Text = "Verilen Teklif" Or Me.Text = "Alınan Sipariş" Then
                OlusturulacakBelge = "Satış İrsaliyesi"
            End If

            Dim MB As DialogResult = MessageBox.Show("Belgeyi İrsaliyeleştirmek İstediğinizden Emin misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If MB = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            If MB = Windows.Forms.DialogResult.Yes Then
                Dim NFA As Integer = Me.fncBelgelendir(OlusturulacakBelge)
                If NFA > 0 Then
                    Dim MB2 As DialogResult = MessageBox.Show("Belge Başarıyla Oluşturuldu Görüntülemek İster misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If MB2 = Windows.Forms.DialogResult.No Then
                    ElseIf MB2 = Windows.Forms.DialogResult.Yes Then
                        jalnoRen.DBTools.Belge.ShowBelge(OlusturulacakBelge, CInt(NFA), Me.CARIIND.Text, False)
                    End If
                    ' As in the other handlers, the form closes after any successful conversion,
                    ' whether or not the new document was opened.
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox("Belgelendirme Hatası! - " & ex.Message)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Rewrites every row's MIKTAR with its own value converted to Decimal, then recomputes footer
    ''' totals. All rows are selected only to obtain their handles, and each is unselected after its
    ''' update, so the grid ends with no rows selected.
    ''' </summary>
    Public Sub FaturaToplamlariDuzelt()
        Try

            FATURAGRIDVIEW.SelectAll()

            Dim _aktifrows As Integer() = FATURAGRIDVIEW.GetSelectedRows


            For Each r As Integer In _aktifrows

                ' Focus moves to each row's MIKTAR cell before its value is set, which leaves the
                ' last row's cell focused afterwards.
                FATURAGRIDVIEW.FocusedRowHandle = r
                FATURAGRIDVIEW.FocusedColumn = FATURAGRIDVIEW.Columns("MIKTAR")
                FATURAGRIDVIEW.SetRowCellValue(r, "MIKTAR", Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(r, "MIKTAR")))
                FATURAGRIDVIEW.UnselectRow(r)
            Next
            ' If any row fails, e.g. a NULL MIKTAR that Convert.ToDecimal rejects, the loop stops,
            ' the error is swallowed and this recalculation is skipped.
            BelgeAltToplamlariHesapla()
        Catch ex As Exception

        End Try

    End Sub

End Class
