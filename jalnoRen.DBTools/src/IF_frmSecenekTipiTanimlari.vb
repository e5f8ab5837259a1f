' Shows every row of TBLSECENEKTANIMLARI in a grid and lets the user add, edit or delete entries.
' Adding and editing both open IF_frmSecenekTipiDuzenle as a modal dialog, and the grid is
' reloaded once it closes. Deleting asks for confirmation first, then reloads. Each operation gets
' its own connection from GetCn and closes it itself.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Partial Public Class IF_frmSecenekTipiTanimlari


    Private Shared Function GetCn() As System.Data.OleDb.OleDbConnection
        ' Builds the connection from the UDL file path but does not open it, so callers must open
        ' and close it.
        Dim cnNew As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim cmd As New OleDb.OleDbCommand
        Return cnNew
    End Function


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Close()

    End Sub
    ''' <summary>
    ''' Fills a new DataTable and binds it, replacing the grid's previous source; if anything fails,
    ''' the old data stays shown.
    ''' </summary>
    Sub BILGILERIGOSTER()

        Dim connect As OleDb.OleDbConnection = GetCn()
        Try
            connect.Open()
            Dim command As New OleDb.OleDbCommand("SELECT * FROM TBLSECENEKTANIMLARI", connect)
            Dim Sda As New OleDb.OleDbDataAdapter(command)
            Dim dbDataSet As New DataTable()
            Sda.Fill(dbDataSet)
            KARGOSABLONUGD.DataSource = dbDataSet
            command.Dispose()
            connect.Close()
        Catch ex As Exception
            connect.Close()
        End Try

    End Sub


    Private Sub KARGOSABLONUGW_DoubleClick(sender As Object, e As EventArgs) Handles KARGOSABLONUGW.DoubleClick
        Dim frm As New IF_frmSecenekTipiDuzenle
        Try
            ' Only the first selected row is used; with no selection, indexing secilenler(0)
            ' throws and the catch closes the dialog unshown.
            Dim secilenler() As Integer = KARGOSABLONUGW.GetSelectedRows
            frm.IND.Text = KARGOSABLONUGW.GetRowCellValue(secilenler(0), "IND").ToString.Trim
            frm.KAYITGOSTER()
            frm.ShowDialog(Me)
            BILGILERIGOSTER()
        Catch ex As Exception
            frm.Close()
        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        Dim frm As New IF_frmSecenekTipiDuzenle
        ' Passes "0" instead of a row key and skips the KAYITGOSTER call made on double-click.
        frm.IND.Text = "0"
        frm.ShowDialog(Me)
        BILGILERIGOSTER()


    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Dim connect As OleDb.OleDbConnection = GetCn()
        Try


            Dim IND As String
            Dim secilenler() As Integer = KARGOSABLONUGW.GetSelectedRows
            IND = KARGOSABLONUGW.GetRowCellValue(secilenler(0), "IND").ToString.Trim
            Dim soru As DialogResult = MessageBox.Show("Seçili Stok Seçenek Tipini Silmek İstediğinizden Emin misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If soru = DialogResult.Yes Then

                connect.Open()
                ' OleDb binds "?" placeholders by position, so the "@IND" name below is not used
                ' for matching.
                Dim command2 As New OleDb.OleDbCommand("DELETE FROM TBLSECENEKTANIMLARI WHERE IND = ?", connect)
                command2.Parameters.AddWithValue("@IND", IND)
                command2.ExecuteNonQuery()
                connect.Close()
                BILGILERIGOSTER()
            ElseIf soru = DialogResult.No Then

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmStokSecenekTipiTanimlari_Load(sender As Object, e As EventArgs) Handles Me.Load
        BILGILERIGOSTER()
    End Sub
End Class
