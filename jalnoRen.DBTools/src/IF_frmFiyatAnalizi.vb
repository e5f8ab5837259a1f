' Lists stock movement rows joined to their document headers for one stock item, newest document
' date first, in a grid. BILGILERIGETIR reads two saved choices from the current user's registry:
' whether to also filter by the current account, and the movement type. It uses them to pick one
' of six queries, fills a DataTable, binds it, restores the saved grid layout and formats decimal
' columns. The checkbox and combo handlers write their new value to the registry before calling
' BILGILERIGETIR, so the reload reads back what was just saved. The layout file path is shared by
' the save menu and every restore.
Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class IF_frmFiyatAnalizi

    ''' <summary>
    ''' Returns an unopened connection whose settings come from the data link file named by
    ''' OleHelper.UDLFile; the caller opens and closes it.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection
        Dim cn As New OleDbConnection("File Name = " + OleHelper.UDLFile)
        Dim Cmd As New OleDbCommand()
        Dim rd As OleDbDataReader
        Return cn
    End Function

    ''' <summary>
    ''' Expects STOKIND.Text, and CARIIND.Text when the account filter is on, to hold the keys to
    ''' match. If the movement type is none of the three handled texts, no query runs and the grid
    ''' stays empty.
    ''' </summary>
    Public Sub BILGILERIGETIR()

        ' A missing registry value gives Nothing, which becomes False here and empty text on the
        ' next line. Changing Checked or Text here can raise the change handlers, which save the
        ' same value again and call this method before this call continues.
        chckCariHareketleri.Checked = Registry.GetValue("HKEY_CURRENT_USER\ILKDESK\Tools", "FYTANALIZ_SECILICARI", Nothing)
        txtHareketTipi.Text = Registry.GetValue("HKEY_CURRENT_USER\ILKDESK\Tools", "FYTANALIZ_HAREKET", Nothing)

        Dim CN As OleDbConnection = GetCn()
        ' Clearing first empties the grid for an unhandled type. It also lets each Catch tell a
        ' failure before the bind, where DataSource is still Nothing, from one after it.
        FIYATANALIZGD.DataSource = Nothing


        ' Relies on late conversion between the Boolean Checked and the string "True". When
        ' checked, rows must match both stock and account; otherwise stock only.
        If chckCariHareketleri.Checked = "True" Then

            ' Giriş keeps only the five inbound document types. Çıkış below keeps their outbound
            ' mirrors, and Tümü applies no type filter.
            If txtHareketTipi.Text = "Giriş" Then

                Try
                    CN.Open()

                    ' OleDb binds the ? placeholders by the order parameters are added, not by
                    ' their names. STOKIND must therefore be added before CARIIND, and both are
                    ' passed as text.
                    Dim CMD As New OleDbCommand("SELECT * FROM TBLSTOKHAREKETLERI AS STKHAR INNER JOIN TBLFATBASLIK AS FATBASLIK ON FATBASLIK.IND = STKHAR.BELGEIND WHERE STKHAR.STOKIND = ? AND STKHAR.CARIIND = ? AND (STKHAR.BELGETIPI = 'Alış Faturası' OR STKHAR.BELGETIPI = 'Satış Faturası (İade)' OR STKHAR.BELGETIPI = 'Stok Giriş Belgesi' OR STKHAR.BELGETIPI = 'Alış İrsaliyesi' OR STKHAR.BELGETIPI = 'Satış İrsaliyesi (İade)') ORDER BY FATBASLIK.BELGETARIHI DESC", CN)
                    CMD.Parameters.AddWithValue("@STOKIND", Me.STOKIND.Text)
                    CMD.Parameters.AddWithValue("@CARIIND", Me.CARIIND.Text)
                    Dim DTA As New OleDbDataAdapter(CMD)
                    Dim DT As New DataTable
                    DTA.Fill(DT)
                    FIYATANALIZGD.DataSource = DT
                    CMD.Dispose()
                    CN.Close()
                    ' Restoring after the bind lets the saved column layout apply to the columns
                    ' the new table just created.
                    FIYATANALIZGW.RestoreLayoutFromXml("View/Layout/FiyatAnalizi.idll")

                Catch ex As Exception
                    ' A failure before the bind leaves the grid empty and shows the error. A
                    ' failed layout restore is not reported.
                    If FIYATANALIZGD.DataSource Is Nothing Then MsgBox(ex.Message)
                    CN.Close()
                End Try

            ElseIf txtHareketTipi.Text = "Çıkış" Then

                Try
                    CN.Open()

                    ' Same steps as the Giriş branch, with the outbound document set.
                    Dim CMD As New OleDbCommand("SELECT * FROM TBLSTOKHAREKETLERI AS STKHAR INNER JOIN TBLFATBASLIK AS FATBASLIK ON FATBASLIK.IND = STKHAR.BELGEIND WHERE STKHAR.STOKIND = ? AND STKHAR.CARIIND = ? AND (STKHAR.BELGETIPI = 'Satış Faturası' OR STKHAR.BELGETIPI = 'Alış Faturası (İade)' OR STKHAR.BELGETIPI = 'Stok Çıkış Belgesi' OR STKHAR.BELGETIPI = 'Satış İrsaliyesi' OR STKHAR.BELGETIPI = 'Alış İrsaliyesi (İade)') ORDER BY FATBASLIK.BELGETARIHI DESC", CN)
                    CMD.Parameters.AddWithValue("@STOKIND", Me.STOKIND.Text)
                    CMD.Parameters.AddWithValue("@CARIIND", Me.CARIIND.Text)
                    Dim DTA As New OleDbDataAdapter(CMD)
                    Dim DT As New DataTable
                    DTA.Fill(DT)
                    FIYATANALIZGD.DataSource = DT
                    CMD.Dispose()
                    CN.Close()
                    FIYATANALIZGW.RestoreLayoutFromXml("View/Layout/FiyatAnalizi.idll")

                Catch ex As Exception
                    If FIYATANALIZGD.DataSource Is Nothing Then MsgBox(ex.Message)
                    CN.Close()
                End Try

            ElseIf txtHareketTipi.Text = "Tümü" Then

                Try
                    CN.Open()

                    ' No document type condition, so every movement of this stock and account is
                    ' listed.
                    Dim CMD As New OleDbCommand("SELECT * FROM TBLSTOKHAREKETLERI AS STKHAR INNER JOIN TBLFATBASLIK AS FATBASLIK ON FATBASLIK.IND = STKHAR.BELGEIND WHERE STKHAR.STOKIND = ? AND STKHAR.CARIIND = ? ORDER BY FATBASLIK.BELGETARIHI DESC", CN)
                    CMD.Parameters.AddWithValue("@STOKIND", Me.STOKIND.Text)
                    CMD.Parameters.AddWithValue("@CARIIND", Me.CARIIND.Text)
                    Dim DTA As New OleDbDataAdapter(CMD)
                    Dim DT As New DataTable
                    DTA.Fill(DT)
                    FIYATANALIZGD.DataSource = DT
                    CMD.Dispose()
                    CN.Close()
                    FIYATANALIZGW.RestoreLayoutFromXml("View/Layout/FiyatAnalizi.idll")

                Catch ex As Exception
                    If FIYATANALIZGD.DataSource Is Nothing Then MsgBox(ex.Message)
                    CN.Close()
                End Try

            End If

        Else

            If txtHareketTipi.Text = "Giriş" Then

                Try
                    CN.Open()

                    ' Without the account filter only one placeholder remains, so only STOKIND is
                    ' added.
                    Dim CMD As New OleDbCommand("SELECT * FROM TBLSTOKHAREKETLERI AS STKHAR INNER JOIN TBLFATBASLIK AS FATBASLIK ON FATBASLIK.IND = STKHAR.BELGEIND WHERE STKHAR.STOKIND = ? AND (STKHAR.BELGETIPI = 'Alış Faturası' OR STKHAR.BELGETIPI = 'Satış Faturası (İade)' OR STKHAR.BELGETIPI = 'Stok Giriş Belgesi' OR STKHAR.BELGETIPI = 'Alış İrsaliyesi' OR STKHAR.BELGETIPI = 'Satış İrsaliyesi (İade)') ORDER BY FATBASLIK.BELGETARIHI DESC", CN)
                    CMD.Parameters.AddWithValue("@STOKIND", Me.STOKIND.Text)
                    Dim DTA As New OleDbDataAdapter(CMD)
                    Dim DT As New DataTable
                    DTA.Fill(DT)
                    FIYATANALIZGD.DataSource = DT
                    CMD.Dispose()
                    CN.Close()
                    FIYATANALIZGW.RestoreLayoutFromXml("View/Layout/FiyatAnalizi.idll")

                Catch ex As Exception
                    If FIYATANALIZGD.DataSource Is Nothing Then MsgBox(ex.Message)
                    CN.Close()
                End Try

            ElseIf txtHareketTipi.Text = "Çıkış" Then

                Try
                    CN.Open()

                    Dim CMD As New OleDbCommand("SELECT * FROM TBLSTOKHAREKETLERI AS STKHAR INNER JOIN TBLFATBASLIK AS FATBASLIK ON FATBASLIK.IND = STKHAR.BELGEIND WHERE STKHAR.STOKIND = ? AND (STKHAR.BELGETIPI = 'Satış Faturası' OR STKHAR.BELGETIPI = 'Alış Faturası (İade)' OR STKHAR.BELGETIPI = 'Stok Çıkış Belgesi' OR STKHAR.BELGETIPI = 'Satış İrsaliyesi' OR STKHAR.BELGETIPI = 'Alış İrsaliyesi (İade)') ORDER BY FATBASLIK.BELGETARIHI DESC", CN)
                    CMD.Parameters.AddWithValue("@STOKIND", Me.STOKIND.Text)
                    Dim DTA As New OleDbDataAdapter(CMD)
                    Dim DT As New DataTable
                    DTA.Fill(DT)
                    FIYATANALIZGD.DataSource = DT
                    CMD.Dispose()
                    CN.Close()
                    FIYATANALIZGW.RestoreLayoutFromXml("View/Layout/FiyatAnalizi.idll")

                Catch ex As Exception
                    If FIYATANALIZGD.DataSource Is Nothing Then MsgBox(ex.Message)
                    CN.Close()
                End Try

            ElseIf txtHareketTipi.Text = "Tümü" Then

                Try
                    CN.Open()

                    ' Widest query: all movements of the stock item regardless of account or
                    ' document type.
                    Dim CMD As New OleDbCommand("SELECT * FROM TBLSTOKHAREKETLERI AS STKHAR INNER JOIN TBLFATBASLIK AS FATBASLIK ON FATBASLIK.IND = STKHAR.BELGEIND WHERE STKHAR.STOKIND = ? ORDER BY FATBASLIK.BELGETARIHI DESC", CN)
                    CMD.Parameters.AddWithValue("@STOKIND", Me.STOKIND.Text)
                    Dim DTA As New OleDbDataAdapter(CMD)
                    Dim DT As New DataTable
                    DTA.Fill(DT)
                    FIYATANALIZGD.DataSource = DT
                    CMD.Dispose()
                    CN.Close()
                    FIYATANALIZGW.RestoreLayoutFromXml("View/Layout/FiyatAnalizi.idll")

                Catch ex As Exception
                    If FIYATANALIZGD.DataSource Is Nothing Then MsgBox(ex.Message)
                    CN.Close()
                End Try

            End If

        End If


        ' Runs after every branch, including failed or skipped ones. It shows Decimal columns with
        ' two decimals, e.g. 1234.5 as 1,234.50 under a culture that groups with commas.
        OleHelper.setColumnDisplayFormat(FIYATANALIZGW, "Decimal", "n2")

    End Sub

    Private Sub btnIPTAL_Click(sender As Object, e As EventArgs) Handles btnIPTAL.Click
        Me.Close()
    End Sub

    Private Sub frmFiyatAnalizi_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        ' Writes to the same relative path every restore reads; the path resolves against the
        ' current working directory.
        FIYATANALIZGW.SaveLayoutToXml("View/Layout/FiyatAnalizi.idll")
    End Sub

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        ' Opens the grid's column chooser, then keeps it above the form and sets its title.
        FIYATANALIZGW.ShowCustomization
        FIYATANALIZGW.CustomizationForm.TopMost = True
        FIYATANALIZGW.CustomizationForm.Text = "Görünümü Düzenle"
    End Sub

    Private Sub chckCariHareketleri_CheckedChanged(sender As Object, e As EventArgs) Handles chckCariHareketleri.CheckedChanged

        Try
            Registry.CurrentUser.CreateSubKey("ILKDESK").CreateSubKey("Tools").SetValue("FYTANALIZ_SECILICARI", chckCariHareketleri.Checked)
        Catch ex As Exception

        End Try

        BILGILERIGETIR()

    End Sub

    Private Sub txtHareketTipi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtHareketTipi.SelectedIndexChanged

        Try
            ' Saves the selected text exactly as shown, which BILGILERIGETIR later compares
            ' against Giriş, Çıkış and Tümü.
            Registry.CurrentUser.CreateSubKey("ILKDESK").CreateSubKey("Tools").SetValue("FYTANALIZ_HAREKET", txtHareketTipi.Text)
        Catch ex As Exception

        End Try

        BILGILERIGETIR()

    End Sub
End Class
