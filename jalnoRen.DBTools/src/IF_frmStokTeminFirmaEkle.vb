Partial Public Class IF_frmStokTeminFirmaEkle
    ''' <summary>
    ''' Holds the text of the insert statement that the click handler runs.
    ''' </summary>
    Dim sql As String
    Dim sql2 As String
    ''' <summary>
    ''' The IND value of the first selected grid row, set each time the add button runs and bound as
    ''' CARIIND.
    ''' </summary>
    Dim FIRMAKOD As String
    ''' <summary>
    ''' Builds a new, unopened connection from the UDL file path on every call, so callers open and
    ''' close it themselves.
    ''' </summary>
    Private Shared Function GetCn() As OleDb.OleDbConnection
        Dim cn As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)

        Return cn
    End Function
    Private Sub SYeniTeminEdilenFirmaEkle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As OleDb.OleDbConnection = Nothing
        Try


            ' Loads only active TBLCARI rows into the grid, then restores the saved layout and
            ' opens the find panel.
            cn = GetCn()
            cn.Open()

            Dim Cmd As New OleDb.OleDbCommand("SELECT IND,FIRMATIPI, FIRMAKODU, FIRMAUNVANI, YETKILI FROM TBLCARI WHERE DURUM = 'Aktif'", cn)

            Dim da As New OleDb.OleDbDataAdapter(Cmd)

            Dim dt As New DataTable
            da.Fill(dt)
            CARIARAGRIDCONTROL.DataSource = dt
            Cmd.Dispose()
            ' The layout restore has its own Try so that a missing or unreadable layout file
            ' doesn't abort loading, and the grid keeps its default columns.
            Try
                CARIARAGRIDVIEW.RestoreLayoutFromXml("View/Layout/StokTeminEdilenFirmaAra.idll")
            Catch ex As Exception

            End Try
            cn.Close()

            CARIARAGRIDVIEW.Focus()
            CARIARAGRIDVIEW.ShowFindPanel()
        Catch ex As Exception
            ' cn is still Nothing if GetCn threw, hence the check before closing.
            If cn IsNot Nothing Then cn.Close()
            MessageBox.Show(ex.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the first selected row's IND, counts existing links for this STOKIND and firm, and
    ''' inserts a link only when the count is zero.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim cn As OleDb.OleDbConnection = GetCn()

        If STOKYENIMI.Text = "YENI" Then

            Try
                ' With no row selected, secilen(0) throws, and the Catch below reports that no
                ' firm was found.
                Dim secilen As Integer() = CARIARAGRIDVIEW.GetSelectedRows
                FIRMAKOD = Me.CARIARAGRIDVIEW.GetRowCellValue(secilen(0), "IND").ToString.Trim
                Dim sayi As String = "0"
                ' OleDb binds the ? markers by the order parameters are added, not by their names,
                ' so STOKIND must be added before CARIIND.
                Dim Cmd1 As New OleDb.OleDbCommand("SELECT COUNT(CARIIND) AS SAYI FROM TBLSTOKTEMINEDILENFIRMALAR WHERE STOKIND = ? AND CARIIND = ?", cn)
                Cmd1.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                Cmd1.Parameters.AddWithValue("@CARIIND", FIRMAKOD)
                cn.Open()
                Dim dr1 As OleDb.OleDbDataReader
                dr1 = Cmd1.ExecuteReader
                ' COUNT returns one row, and its value is kept as text; for example, a count of 1
                ' gives "1", which leads to the duplicate warning.
                Do While dr1.Read
                    sayi = dr1.Item("SAYI")
                Loop
                cn.Close()
                ' For example, with STOKIND 12 and a firm whose IND is 5 and which is not yet
                ' linked, the count is "0" and the row (12, 5) is inserted.
                If sayi = "0" Then
                    sql = "insert into TBLSTOKTEMINEDILENFIRMALAR (STOKIND,CARIIND) VALUES (?,?)"
                    Dim cmd As New OleDb.OleDbCommand(sql, cn)
                    cmd.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                    cmd.Parameters.AddWithValue("@CARIIND", FIRMAKOD)
                    cn.Open()
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                    cn.Close()
                    ' Closing raises FormClosing, which sets DialogResult to OK.
                    Me.Close()
                Else
                    MessageBox.Show("Bu Firma Daha Önce Bu Stok İçin Tanımlanmış!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                ' Any failure, including database errors, shows the same no-firm message.
                cn.Close()
                MessageBox.Show("Seçilecek Firma Bulunamadı!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else
            Try
                Dim secilen As Integer() = CARIARAGRIDVIEW.GetSelectedRows
                FIRMAKOD = Me.CARIARAGRIDVIEW.GetRowCellValue(secilen(0), "IND").ToString.Trim

                Dim sayi As String = "0"
                Dim Cmd2 As New OleDb.OleDbCommand("SELECT COUNT(CARIIND) AS SAYI FROM TBLSTOKTEMINEDILENFIRMALAR WHERE STOKIND = ? AND CARIIND = ?", cn)
                Cmd2.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                Cmd2.Parameters.AddWithValue("@CARIIND", FIRMAKOD)
                cn.Open()
                Dim dr2 As OleDb.OleDbDataReader
                dr2 = Cmd2.ExecuteReader
                Do While dr2.Read
                    sayi = dr2.Item("SAYI")
                Loop
                cn.Close()
                If sayi = "0" Then
                    sql = "insert into TBLSTOKTEMINEDILENFIRMALAR (STOKIND,CARIIND) VALUES (?,?)"
                    Dim cmd As New OleDb.OleDbCommand(sql, cn)
                    cmd.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                    cmd.Parameters.AddWithValue("@CARIIND", FIRMAKOD)
                    cn.Open()
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                    cn.Close()
                    Me.Close()
                Else
                    MessageBox.Show("Bu Firma Daha Önce Bu Stok İçin Tanımlanmış!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                cn.Close()
                MessageBox.Show("Seçilecek Firma Bulunamadı!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
    End Sub

    Private Sub CARIARAGRIDCONTROL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CARIARAGRIDCONTROL.DoubleClick
        ' A double-click runs the same check-and-insert path as the add button.
        SimpleButton1.PerformClick()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton19.Click
        ' Saves to the same path that Load restores from.
        Me.CARIARAGRIDVIEW.SaveLayoutToXml("View/Layout/StokTeminEdilenFirmaAra.idll")
    End Sub

    Private Sub IF_frmStokTeminFirmaEkle_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, including cancel and after a duplicate warning, so callers get
        ' OK either way.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
