' Loads every row of the barcode template table into a grid and reapplies a saved grid layout. A
' menu item writes that layout to the same relative path. The cancel button, the new button and a
' double-click on the grid all end by closing the form.
Imports System.Data.OleDb
Partial Public Class IF_frmBarkodUretSablon
    Private Shared Function GetCn() As OleDb.OleDbConnection
        ' The connection string points at the UDL file named by OleHelper.UDLFile.
        Dim con As New OleDb.OleDbConnection("File Name = " + OleHelper.UDLFile)
        Dim cmd As New OleDbCommand
        Return con
    End Function
    Public Sub YENILE()
        Dim MyCommand As OleDbCommand
        Dim Con As OleDbConnection
        Con = GetCn()
        Try
            Con.Open()
            MyCommand = New OleDbCommand("SELECT * FROM TBLBARKODSABLONLARI", Con)
            Dim da As New OleDbDataAdapter(MyCommand)
            Dim dt As New DataTable
            da.Fill(dt)
            BARKODSABLONLARIGD.DataSource = dt
            MyCommand.Dispose()
            Con.Close()
            ' A missing or unreadable layout file is ignored, so the loaded rows still show in the
            ' default layout.
            Try
                BARKODSABLONLARIGW.RestoreLayoutFromXml("View/Layout/BarkodSablonlari.idll")
            Catch ex As Exception

            End Try
        Catch ex As Exception
            ' On a load failure the connection is closed and the error is shown under the form's
            ' title.
            Con.Close()
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        BARKODSABLONLARIGW.SaveLayoutToXml("View/Layout/BarkodSablonlari.idll")
    End Sub
    Private Sub BTN_IPTAL_Click(sender As Object, e As EventArgs) Handles BTN_IPTAL.Click
        Me.Close()
    End Sub

    Private Sub btnYeni_Click(sender As Object, e As EventArgs) Handles btnYeni.Click
        Me.Close()
    End Sub

    Private Sub BARKODSABLONLARIGW_DoubleClick(sender As Object, e As EventArgs) Handles BARKODSABLONLARIGW.DoubleClick
        ' Routes through btnYeni's handler, so a double-click also closes the form.
        btnYeni.PerformClick()
    End Sub
End Class
