' Copies an existing stock document, meaning its header row and its line rows, into a new document
' of a type and account the user picks. The user fills the account through a search dialog, which
' sets both the visible name and the hidden YENICARIIND index, and chooses the target type before
' pressing SimpleButton1. The source is located through the BELGETIPI, BELGEIND and CARIIND boxes.
' Header and lines are read with OleHelper.GetDataTable, mapped into Model_StokBelgeHareket
' objects and handed to Belge.StokBelgeOlustur. A positive result is offered for display through
' Belge.ShowBelge.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Navigation
Imports System.Data.OleDb
Partial Public Class IF_frmBelgeKopyala
    Private Sub frmBelgeKopyala_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every close reports OK to the caller, whether it follows cancel, a successful copy or
        ' the window's close box.
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Creating the connection does not open it; its string only names the UDL file given by
    ''' OleHelper.UDLFile.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection("File Name = " + OleHelper.UDLFile)

    Private Sub btnIPTAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIPTAL.Click
        Me.Close()
    End Sub

    Private Sub txtOlusturulacakBelgeTipi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOlusturulacakBelgeTipi.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Both boxes change only when the search dialog returns OK, so a cancelled search keeps the
    ''' previous account. YENICARIIND must hold a numeric index because it is later passed through
    ''' CInt.
    ''' </summary>
    Private Sub txtOlusturulacakBelgeCari_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOlusturulacakBelgeCari.ButtonClick
        'Cari Kart Ara'nın çağrılması
        Dim _frm As New IF_frmCariKartAra
        _frm.ShowList("Belge Kopyala", False)
        _frm.ShowDialog(Me)
        If _frm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Me.txtOlusturulacakBelgeCari.Text = _frm.SecilenCariAdi
            YENICARIIND.Text = _frm.SecilenCariIND
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' Only the two visible boxes are checked here; the source document boxes and YENICARIIND
        ' are read as they stand.
        If Me.txtOlusturulacakBelgeTipi.Text = "" Or Me.txtOlusturulacakBelgeCari.Text = "" Then
            MessageBox.Show("Lütfen Kopyalanacak Belge Tipini ve Cari Kartı Seçip Tekrar Deneyiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Try
                Dim tblBelge As New DataTable
                ' The table name is built as TBL, then the mapped type name, then BASLIK, so a
                ' mapped name ABC reads TBLABCBASLIK. Single quotes are doubled, so O'Ren becomes
                ' O''Ren, and the header must match both the document index and the account index.
                tblBelge = OleHelper.GetDataTable("SELECT * FROM TBL" & Belge.BelgeTipi_TABLO(BELGETIPI.Text) & "BASLIK WHERE IND = '" & Replace(BELGEIND.Text, "'", "''") & "' AND CARIIND = '" & Replace(CARIIND.Text, "'", "''") & "'", "Tablo")
                If tblBelge.Rows.Count > 0 Then
                    For Each row In tblBelge.Rows 'BELGE BASLIK KONTROL
                        Dim tblBelgeHareket As New DataTable
                        ' Lines are matched by BELGEIND alone, so each header row that is found
                        ' yields the same set of lines.
                        tblBelgeHareket = OleHelper.GetDataTable("SELECT * FROM TBL" & Belge.BelgeTipi_TABLO(BELGETIPI.Text) & "HAREKET WHERE BELGEIND = '" & Replace(BELGEIND.Text, "'", "''") & "'", "Tablo")
                        If tblBelgeHareket.Rows.Count > 0 Then
                            Dim Belgehareketleri As New List(Of Model_StokBelgeHareket)
                            For Each rowHareket In tblBelgeHareket.Rows 'BELGE HAREKET KONTROL
                                Dim BelgeHareketModel As New Model_StokBelgeHareket
                                BelgeHareketModel.ACIKLAMA = rowHareket("ACIKLAMA").ToString
                                BelgeHareketModel.BARKOD = rowHareket("BARKOD").ToString
                                BelgeHareketModel.BIRIM = rowHareket("BIRIM").ToString
                                ' Each number goes through ToString and then Convert.ToDecimal,
                                ' which parses with the current culture. A null cell becomes an
                                ' empty string that throws here, and that exception ends the whole
                                ' copy at the outer handler.
                                BelgeHareketModel.BIRIMFIYAT = Convert.ToDecimal(rowHareket("BIRIMFIYAT").ToString)
                                BelgeHareketModel.BIRIMIND = rowHareket("BIRIMIND").ToString
                                BelgeHareketModel.BIRIMMIKTAR = Convert.ToDecimal(rowHareket("BIRIMMIKTAR").ToString)
                                Try
                                    ' INDIRIM, MASRAFKDV, MASRAF and OPSIYON are each wrapped
                                    ' separately, so a missing column or an unparsable value
                                    ' leaves that property at its default instead of stopping the
                                    ' copy.
                                    BelgeHareketModel.INDIRIM = Convert.ToDecimal(rowHareket("INDIRIM").ToString)
                                Catch ex As Exception

                                End Try
                                BelgeHareketModel.ISK1 = Convert.ToDecimal(rowHareket("ISK1").ToString)
                                BelgeHareketModel.ISK2 = Convert.ToDecimal(rowHareket("ISK2").ToString)
                                BelgeHareketModel.ISK3 = Convert.ToDecimal(rowHareket("ISK3").ToString)
                                BelgeHareketModel.KDV = Convert.ToDecimal(rowHareket("KDV").ToString)
                                BelgeHareketModel.MALINCINSI = rowHareket("MALINCINSI").ToString
                                Try
                                    BelgeHareketModel.MASRAFKDV = Convert.ToDecimal(rowHareket("MASRAFKDV").ToString)
                                Catch ex As Exception

                                End Try
                                Try
                                    BelgeHareketModel.MASRAF = Convert.ToDecimal(rowHareket("MASRAF").ToString)
                                Catch ex As Exception

                                End Try

                                BelgeHareketModel.MIKTAR = Convert.ToDecimal(rowHareket("MIKTAR").ToString)
                                Try
                                    BelgeHareketModel.OPSIYON = Convert.ToDecimal(rowHareket("OPSIYON").ToString)
                                Catch ex As Exception

                                End Try
                                BelgeHareketModel.STOKIND = rowHareket("STOKIND").ToString
                                BelgeHareketModel.STOKKODU = rowHareket("STOKKODU").ToString
                                Try
                                    ' The delivery date is not taken from the source line; the
                                    ' copy gets the current time.
                                    BelgeHareketModel.TESLIMTARIHI = DateTime.Now
                                Catch ex As Exception

                                End Try

                                Belgehareketleri.Add(BelgeHareketModel)
                            Next
                            ' Any ISLEMTIPI other than Toptan or Perakende leaves the flag at its
                            ' wholesale default of False.
                            Dim PerakendeMi As Boolean = False
                            If row("ISLEMTIPI") = "Toptan" Then
                                PerakendeMi = False
                            ElseIf row("ISLEMTIPI") = "Perakende" Then
                                PerakendeMi = True
                            End If
                            Try
                                Dim kasabilgisi As String = ""
                                Try
                                    ' Assigning a null cell, or reading a table with no KASA
                                    ' column, throws here, and the copy then proceeds with an
                                    ' empty cash-box value.
                                    kasabilgisi = row("KASA")
                                Catch ex As Exception
                                    kasabilgisi = ""
                                End Try

                                ' The date, branch, currency, rate, codes, staff, note and all
                                ' totals come from the source header, while the account becomes
                                ' YENICARIIND and the user becomes the current OleHelper user. The
                                ' return value is treated as the new document's index.
                                Dim BelgeFonksiyon As Integer = Belge.StokBelgeOlustur(Belgehareketleri, Me.txtOlusturulacakBelgeTipi.Text, Convert.ToDateTime(row("BELGETARIHI")), CInt(YENICARIIND.Text), "", row("SUBE"), PerakendeMi, "", "", Convert.ToDecimal(row("BELGEKURU")), row("PARABIRIMI"), kasabilgisi, row("OK1"), row("OK2"), row("OK3"), row("PERSONEL"), row("ACIKLAMA"), OleHelper.UserName.ToString, Convert.ToDecimal(row("TOPLAM")), Convert.ToDecimal(row("TOPLAMISKONTO")), Convert.ToDecimal(row("ARATOPLAM")), Convert.ToDecimal(row("TOPLAMKDV")), Convert.ToDecimal(row("GENELTOPLAM")), Convert.ToDecimal(row("ALTISKORAN")), Convert.ToDecimal(row("ALTISKTUTAR")))
                                ' A zero or negative return counts as a failure and is shown with
                                ' the returned number.
                                If BelgeFonksiyon > 0 Then
                                    Dim result As DialogResult = System.Windows.Forms.MessageBox.Show("Belge Başarıyla Oluşturuldu Görüntülemek İster misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                                    If result = System.Windows.Forms.DialogResult.No Then
                                        ' Both answers close the form, and FormClosing then
                                        ' reports OK.
                                        Me.Close()
                                    ElseIf result = System.Windows.Forms.DialogResult.Yes Then
                                        Belge.ShowBelge(Me.txtOlusturulacakBelgeTipi.Text, BelgeFonksiyon, CInt(YENICARIIND.Text), False)
                                        Me.Close()
                                    End If
                                Else
                                    MsgBox("Belge Oluşturulamadı! - " & BelgeFonksiyon)
                                End If
                            Catch ex As Exception
                                ' Failed casts of header fields, a non-numeric YENICARIIND and
                                ' exceptions from document creation are shown here.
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
                ' Query errors and line conversions that are not wrapped in their own handler end
                ' up here, and nothing is created.
                MsgBox(ex.Message.ToString)
            End Try
        End If
    End Sub
End Class
