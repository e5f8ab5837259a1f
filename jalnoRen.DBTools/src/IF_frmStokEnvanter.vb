' Shows the remaining quantity per branch (total in minus total out, to two decimals) for the
' stock key typed in STOKIND, and lets the user edit and save the grid's layout. BILGILERIGETIR
' queries and binds the data, then restores the layout from the same file the save menu writes,
' and then applies two-decimal display formatting.
Partial Public Class IF_frmStokEnvanter

    ''' <summary>
    ''' Each call returns a new, unopened connection built from the UDL file, and the caller opens
    ''' and closes it.
    ''' </summary>
    Private Shared Function GetCn() As OleDb.OleDbConnection

        Dim Cn As New OleDb.OleDbConnection("File Name = " & jalnoRen.DBTools.OleHelper.UDLFile)
        Dim Cm As New OleDb.OleDbCommand
        Dim Dr As OleDb.OleDbDataReader
        Return Cn

    End Function
    Public Sub BILGILERIGETIR()
        Dim cn As OleDb.OleDbConnection = GetCn()
        Try
            cn.Open()
            ' The OleDb provider binds the ? by position, so the parameter's name is ignored. The
            ' query returns one row per branch.
            Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT SUBE,CONVERT(DECIMAL(18,2),(SUM(GIREN) - SUM(CIKAN))) AS KALAN FROM TBLSTOKHAREKETLERI WHERE STOKIND = ? GROUP BY STOKIND,SUBE", cn)
            cmd.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
            Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cmd)
            Dim dt As DataTable = New DataTable
            da.Fill(dt)
            STOKENVANTERGD.DataSource = dt
            cmd.Dispose()
            cn.Close()
            ' Any error while restoring the layout is ignored, so the bound data still shows.
            Try
                Me.STOKENVANTERGW.RestoreLayoutFromXml("View/Layout/StokEnvanterBilgi.idll")
            Catch ex As Exception
            End Try
            jalnoRen.DBTools.OleHelper.setColumnDisplayFormat(Me.STOKENVANTERGW, "Decimal", "n2")
        Catch ex As Exception
            ' If the query fails, the grid keeps its previous data source.
            cn.Close()
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


    Private Sub btnIPTAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIPTAL.Click
        Me.Close()
    End Sub

    Private Sub frmFiyatAnalizi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        Me.STOKENVANTERGW.SaveLayoutToXml("View/Layout/StokEnvanterBilgi.idll")
    End Sub

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        Me.STOKENVANTERGW.ShowCustomization()
        ' TopMost keeps the customization window above the form.
        Me.STOKENVANTERGW.CustomizationForm.TopMost = True
        Me.STOKENVANTERGW.CustomizationForm.Text = "Görünümü Düzenle"
    End Sub
End Class
