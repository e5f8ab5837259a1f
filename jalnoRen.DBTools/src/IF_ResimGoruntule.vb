' Shows an image in the RESIM control; Escape closes the form, and the menu item opens
' SaveFileDialog1. The image is written only in the dialog's FileOk handler, which runs after the
' user confirms a name.
Partial Public Class IF_ResimGoruntule

    Private Sub RESIM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Path.Combine returns its second argument unchanged when that argument is rooted, so a
        ' full path from the dialog is used as it is. Only a bare name ends up in the temp folder.
        Dim KayıtYolu As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, SaveFileDialog1.FileName)
        ' The image is always encoded as JPEG, whatever extension the chosen name has.
        Me.RESIM.Image.Save(KayıtYolu, System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

    Private Sub StokResimGoruntule_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        Else
        End If
    End Sub

    Private Sub StokResimGoruntule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub ResimFarklıKaydetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResimFarklıKaydetToolStripMenuItem.Click
        SaveFileDialog1.ShowDialog()
    End Sub
End Class
