' Shows linked documents in a grid, lets the user customize the grid layout and save it, and opens
' the focused row's document. The Save menu item writes to the same relative file path that the
' Load handler reads, so a saved layout comes back the next time the form opens. The Edit menu
' item and SimpleButton1 share one open-document path.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class IF_frmBaglantiliBelgeler

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        BaglantiliBelgelerGW.ShowCustomization()
    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        Try
            ' Failures are reported to the user with an error message.
            BaglantiliBelgelerGW.SaveLayoutToXml("View/Layout/BaglantiliBelgeler.idll")
            MessageBox.Show("Görünüm Kayıt Edildi!", "Bilgi!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub IF_frmBaglantiliBelgeler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any restore failure, such as a missing layout file, is ignored, so the grid keeps
            ' its designer layout.
            BaglantiliBelgelerGW.RestoreLayoutFromXml("View/Layout/BaglantiliBelgeler.idll")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzenleToolStripMenuItem.Click
        ' Raises SimpleButton1's Click handler so that the menu item opens documents exactly as
        ' the button does.
        SimpleButton1.PerformClick()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim BelgeIndeksi As String
        Dim BelgeTipi As String
        Dim CariIndeksi As String
        Try
            ' A DBNull cell makes CStr throw, and the Catch below reports it.
            BelgeIndeksi = CStr(BaglantiliBelgelerGW.GetFocusedRowCellValue("BELGEIND"))
            BelgeTipi = CStr(BaglantiliBelgelerGW.GetFocusedRowCellValue("BELGETIPI"))
            CariIndeksi = CStr(BaglantiliBelgelerGW.GetFocusedRowCellValue("CARIIND"))
            ' The dialog closes only after ShowBelge returns; a conversion or ShowBelge failure is
            ' reported and leaves it open.
            Belge.ShowBelge(BelgeTipi, Convert.ToInt32(BelgeIndeksi), Convert.ToInt32(CariIndeksi), False)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
