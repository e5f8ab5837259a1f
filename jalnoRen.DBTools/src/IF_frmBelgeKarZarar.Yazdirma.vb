' Handles the menu and button events of a profit and loss analysis form built around the
' KARZARARANALIZGW grid view. The handlers close the form, save or edit the grid layout, and
' export the grid to PDF, XLSX or HTML through one shared save dialog. Printing opens an
' IF_frmBelgeYazdir form and fills it with the document index and a document kind, picked from the
' document type and the transaction type. It then reads a design folder path from the current
' user's registry and either lists the designs or closes the print form with a warning.
Imports Microsoft.Win32

Partial Public Class IF_frmBelgeKarZarar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnIPTAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIPTAL.Click
        Me.Close()
    End Sub

    Private Sub frmBelgeKarZarar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        ' The relative path is resolved against the process's current working directory, not the
        ' executable's folder.
        KARZARARANALIZGW.SaveLayoutToXml("View/Layout/KarZararAnalizi.idll")
    End Sub

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        KARZARARANALIZGW.ShowCustomization()

        ' CustomizationForm is cast to Form so TopMost can keep the customization window above
        ' this form while the user edits columns.
        CType(KARZARARANALIZGW.CustomizationForm, Form).TopMost = True
        CType(KARZARARANALIZGW.CustomizationForm, DevExpress.XtraEditors.XtraForm).Text = "Görünümü Düzenle"
    End Sub

    Private Sub PdfKaydetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PdfKaydetToolStripMenuItem.Click
        ' SaveFileDialog1 is shared by all three export handlers, so each one sets its own filter
        ' before showing the dialog. Cancelling exports nothing.
        SaveFileDialog1.Filter = "PDF Files (*.pdf*)|*.pdf"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim file As String = SaveFileDialog1.FileName
            KARZARARANALIZGW.ExportToPdf(file)
        End If
    End Sub

    Private Sub ExcelKaydetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelKaydetToolStripMenuItem.Click
        SaveFileDialog1.Filter = "XLSX Files (*.xlsx*)|*.xlsx"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim file As String = SaveFileDialog1.FileName
            KARZARARANALIZGW.ExportToXlsx(file)
        End If
    End Sub

    Private Sub HtmlKaydetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HtmlKaydetToolStripMenuItem.Click
        SaveFileDialog1.Filter = "HTML Files (*.html*)|*.html"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim file As String = SaveFileDialog1.FileName
            KARZARARANALIZGW.ExportToHtml(file)
        End If
    End Sub

    Private Sub YazdırToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YazdırToolStripMenuItem.Click
        Dim frmYazdir As New IF_frmBelgeYazdir

        ' Four purchase-side document types share this branch. A document type in neither list
        ' does nothing, and frmYazdir is created but never shown.
        If BELGETURU.Text = "Alınan Teklif" Or BELGETURU.Text = "Verilen Sipariş" Or BELGETURU.Text = "Alış İrsaliyesi" Or BELGETURU.Text = "Alış Faturası" Then
            ' The print form is shown first and its fields are filled afterwards.
            frmYazdir.Show()
            frmYazdir.BELGEIND.Text = BELGEIND.Text

            ' Any transaction type other than these two leaves BELGETIPI at the print form's
            ' initial value.
            If ISLEMTIPI.Text = "Perakende" Then
                frmYazdir.BELGETIPI.Text = "Kar Zarar Analizi Alış Perakende"
            ElseIf ISLEMTIPI.Text = "Toptan" Then
                frmYazdir.BELGETIPI.Text = "Kar Zarar Analizi Alış Toptan"
            End If

            ' A missing ILKDESK key or BelgeAyarlari subkey makes OpenSubKey return Nothing, and a
            ' missing value makes GetValue return Nothing. Either one throws here, the exception
            ' is swallowed, and DIZAYNYOLU keeps its previous text.
            Try
                Using ilkdesk As RegistryKey = Registry.CurrentUser.OpenSubKey("ILKDESK")
                    Using ayarlar As RegistryKey = ilkdesk.OpenSubKey("BelgeAyarlari")
                        frmYazdir.DIZAYNYOLU.Text = ayarlar.GetValue("ALISKARZARARDIZAYN").ToString
                    End Using
                End Using
            Catch ex As Exception

            End Try

            ' An empty path means no design folder was read. The print form is closed before the
            ' warning appears, so only the message box is left on screen.
            If frmYazdir.DIZAYNYOLU.Text = "" Then
                frmYazdir.Close()
                MessageBox.Show("Dizayn Klasörü Boş! Belge Ayarlarından Dizayn Klasörü Seçiniz.", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                frmYazdir.DIZAYNLARIGOSTER()
            End If
        ElseIf BELGETURU.Text = "Verilen Teklif" Or BELGETURU.Text = "Alınan Sipariş" Or BELGETURU.Text = "Satış İrsaliyesi" Or BELGETURU.Text = "Satış Faturası" Then
            ' The sale-side branch mirrors the purchase branch but uses the "Satış" document kinds
            ' and the SATISKARZARARDIZAYN registry value.
            frmYazdir.Show()
            frmYazdir.BELGEIND.Text = BELGEIND.Text

            If ISLEMTIPI.Text = "Perakende" Then
                frmYazdir.BELGETIPI.Text = "Kar Zarar Analizi Satış Perakende"
            ElseIf ISLEMTIPI.Text = "Toptan" Then
                frmYazdir.BELGETIPI.Text = "Kar Zarar Analizi Satış Toptan"
            End If

            Try
                Using ilkdesk As RegistryKey = Registry.CurrentUser.OpenSubKey("ILKDESK")
                    Using ayarlar As RegistryKey = ilkdesk.OpenSubKey("BelgeAyarlari")
                        frmYazdir.DIZAYNYOLU.Text = ayarlar.GetValue("SATISKARZARARDIZAYN").ToString
                    End Using
                End Using
            Catch ex As Exception

            End Try

            ' The same empty-path check as the purchase branch, with the same close-then-warn
            ' order.
            If frmYazdir.DIZAYNYOLU.Text = "" Then
                frmYazdir.Close()
                MessageBox.Show("Dizayn Klasörü Boş! Belge Ayarlarından Dizayn Klasörü Seçiniz.", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                frmYazdir.DIZAYNLARIGOSTER()
            End If
        End If
    End Sub

End Class
