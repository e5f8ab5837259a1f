Partial Public Class IF_frmSecenekTipiDuzenle

    ''' <summary>
    ''' Loads and saves one TBLSECENEKTANIMLARI row for this form, keyed by the IND label's text.
    ''' KAYITGOSTER fills the name, type and required fields from that row, and the save button
    ''' writes them back. Each method gets its own unopened connection from GetCn and closes it on
    ''' both success and error.
    ''' </summary>
    Private Shared Function GetCn() As OleDb.OleDbConnection
        Return New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
    End Function

    ''' <summary>
    ''' Loads the TBLSECENEKTANIMLARI row whose IND is in the IND label. IND "0" is a new row.
    ''' </summary>
    Public Sub KAYITGOSTER()
        Dim cn As OleDb.OleDbConnection = GetCn()
        Try
            cn.Open()
            Dim cmd As New OleDb.OleDbCommand("SELECT SECENEKADI, SECENEKTIPI, ZORUNLU FROM TBLSECENEKTANIMLARI WHERE IND = ?", cn)
            cmd.Parameters.AddWithValue("@IND", IND.Text)
            Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader
            ' If no row matches, the fields keep their current values.
            If dr.Read Then
                txtSecenekAdi.Text = dr("SECENEKADI").ToString
                txtSecenekTipi.Text = dr("SECENEKTIPI").ToString
                ' A null ZORUNLU throws here, leaving name and type filled and the error swallowed
                ' below.
                chkZorunlu.Checked = Convert.ToBoolean(dr("ZORUNLU"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub btnKAYDET_Click(sender As Object, e As EventArgs) Handles btnKAYDET.Click
        Dim cn As OleDb.OleDbConnection = GetCn()
        Try
            cn.Open()
            Dim cmd As OleDb.OleDbCommand
            ' IND "0" inserts a new type; any other IND updates that row.
            If IND.Text = "0" Then
                cmd = New OleDb.OleDbCommand("INSERT INTO TBLSECENEKTANIMLARI (SECENEKADI, SECENEKTIPI, ZORUNLU) VALUES (?, ?, ?)", cn)
            Else
                cmd = New OleDb.OleDbCommand("UPDATE TBLSECENEKTANIMLARI SET SECENEKADI = ?, SECENEKTIPI = ?, ZORUNLU = ? WHERE IND = ?", cn)
            End If
            cmd.Parameters.AddWithValue("@SECENEKADI", txtSecenekAdi.Text)
            cmd.Parameters.AddWithValue("@SECENEKTIPI", txtSecenekTipi.Text)
            cmd.Parameters.AddWithValue("@ZORUNLU", chkZorunlu.Checked)
            ' Parameters bind by position, so IND must be added last to match the UPDATE's WHERE
            ' placeholder.
            If IND.Text <> "0" Then cmd.Parameters.AddWithValue("@IND", IND.Text)
            cmd.ExecuteNonQuery()
            cn.Close()
            ' Under ShowDialog this closes the form with OK; on failure the form stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
