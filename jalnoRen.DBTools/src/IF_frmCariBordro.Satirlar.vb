' Manages the line grid (FATURAGRIDVIEW) under a document header on this form: deleting selected
' lines together with their linked cheque, note, credit-card, cash and bank movements, adding a
' line through a modal dialog, opening a per-type editor, showing cheque or note details and
' toggling a hint label. Changes are followed by BELGEKALEMLERIYENILE, and adding or editing also
' by HESAPLA. All database work shares the single connection from GetCn, which is opened and
' closed around each separate command rather than held open. A second set of menu items forwards
' to the first set through PerformClick, so each action's logic lives in one handler.
Imports System.Data.OleDb
Imports MasterClass
Imports jalnoRen.DBTools.ReportActions
Imports jalnoRen.DBTools.myFastReports
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Deletes every selected grid line after one Yes/No prompt. Cheque and note lines first look
    ''' up their movement by SATIRIND and are removed only when that movement's KILIT reads "False".
    ''' Every other type is removed with no lookup, together with any credit-card, cash and bank
    ''' movements carrying the same SATIRIND. Each statement runs in its own Try on its own
    ''' Open/Close, so an error in one shows a message and the following statements still run.
    ''' </summary>
    Private Sub SeçiliSatırlarıSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeçiliSatırlarıSilToolStripMenuItem.Click
        Dim Selection As DialogResult
        ' Holds the line's IND cell. The same value is the key in TBLBORDROHAREKET and the
        ' SATIRIND in every movement table, which is how a line finds its movements.
        Dim satirBORDROIND As String
        Dim Sorgu As String
        Dim DrFatura As OleDbDataReader
        ' These are declared outside the loop and cleared before each selected row's lookup, so a
        ' row with no matching movement reads Nothing. If the reader returns several rows, the
        ' last one wins.
        Dim FaturaDevirdurum As String
        Dim FaturaDevirKILIT As String
        Dim FaturaDevirportfoyno As String
        Dim SenetDevirdurum As String
        Dim SenetDevirKILIT As String
        Dim SenetDevirportfoyno As String
        ' Chooses the branch by exact text: "Çek", "Senet", or anything else, which falls through
        ' to the generic delete.
        Dim ISLEMTIPI As String


        ' Only Yes goes on; No or closing the box leaves everything untouched.
        Selection = MessageBox.Show("Seçilen Satır(ları) Silmek İstediğinizden Emin misiniz?", "Satır Sil?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' This one connection is reused by every block below. Each Try closes it in both the
        ' success and the Catch paths, because the next block calls Open again, and Open on an
        ' already open OleDbConnection throws.
        Dim cn As OleDbConnection = GetCn()

        If Selection = Windows.Forms.DialogResult.Yes Then
            Try
                ' Row handles are taken once, before any delete, and the grid is reloaded after
                ' each row inside the loop, so they are visited from the last: a reload then leaves
                ' the handles still to visit on the same rows.
                Dim gosterVerileri() As Integer = FATURAGRIDVIEW.GetSelectedRows
                ' Reverse is the LINQ extension on the array, so selected handles 2, 5 and 7 are
                ' visited as 7, 5, 2.
                For Each itemAdedi In gosterVerileri.Reverse()
                    satirBORDROIND = FATURAGRIDVIEW.GetRowCellValue(itemAdedi, FATURAGRIDVIEW.Columns.Item("IND").ToString)
                    ISLEMTIPI = FATURAGRIDVIEW.GetRowCellValue(itemAdedi, FATURAGRIDVIEW.Columns.Item("ISLEMTIPI").ToString)
                    ' Cheque branch: the lookup must run before any delete, because the portfolio
                    ' number it captures is needed for the unlock after the movement row is gone.
                    If ISLEMTIPI = "Çek" Then
                        ' Reset per row so that values from an earlier selected cheque cannot
                        ' carry over into this row's lock check.
                        FaturaDevirKILIT = Nothing : FaturaDevirdurum = Nothing : FaturaDevirportfoyno = Nothing
                        Try
                            ' The reader is never closed on its own; cn.Close below closes it with
                            ' the connection before the next Open.
                            cn.Open()
                            Dim cmdFatura As New OleDbCommand("SELECT * FROM TBLCEKHAREKETLERI WHERE SATIRIND = ?", cn)
                            ' If the cell gave Nothing, an empty string is bound instead, so the
                            ' parameter always carries a value and simply matches no row.
                            cmdFatura.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                            DrFatura = cmdFatura.ExecuteReader()
                            Do While DrFatura.Read
                                FaturaDevirKILIT = DrFatura("KILIT").ToString
                                FaturaDevirportfoyno = DrFatura("PORTFOYNO").ToString
                                FaturaDevirdurum = DrFatura("DURUM").ToString

                            Loop
                            cn.Close()
                        Catch ex As Exception
                            ' When the lookup fails, KILIT stays Nothing, so the check below keeps
                            ' the line and shows the lock warning rather than deleting it.
                            cn.Close()
                            MessageBox.Show(ex.Message)
                        End Try


                        ' Only a movement whose KILIT reads "False" may be deleted. With no
                        ' matching row, KILIT is Nothing, and Nothing never equals "False", so
                        ' that line is kept and the warning shows.
                        If FaturaDevirKILIT = "False" Then
                            ' An endorsed cheque ("Ciro Edildi") gets the same two deletes as the
                            ' Else branch plus one extra step. That step clears KILIT on the
                            ' portfolio-entry rows that share its portfolio number.
                            If FaturaDevirdurum = "Ciro Edildi" Then
                                Try
                                    ' The grid line is deleted before its movement. If this fails,
                                    ' the movement delete below still runs.
                                    Sorgu = "DELETE FROM TBLBORDROHAREKET where IND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try
                                Try
                                    Sorgu = "DELETE FROM TBLCEKHAREKETLERI where SATIRIND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try
                                Try
                                    ' Example: the looked-up movement had PORTFOYNO "P1". Every
                                    ' TBLCEKHAREKETLERI row with PORTFOYNO "P1" and DURUM
                                    ' 'Portföye Girdi' then gets KILIT = 'False'.
                                    Sorgu = "UPDATE TBLCEKHAREKETLERI SET KILIT = 'False' where PORTFOYNO = ? AND DURUM = 'Portföye Girdi'"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    ' This point is reached only when the lookup read a row, since
                                    ' KILIT would otherwise be Nothing. So the portfolio number
                                    ' was set, as "" if the column was null.
                                    Komut.Parameters.AddWithValue("?", If(FaturaDevirportfoyno, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try
                                ' Called inside the loop, once per deleted row; the row-handle
                                ' note above explains why the reverse order keeps this sound.
                                BELGEKALEMLERIYENILE()

                            Else
                                Try
                                    Sorgu = "DELETE FROM TBLBORDROHAREKET where IND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try
                                Try
                                    Sorgu = "DELETE FROM TBLCEKHAREKETLERI where SATIRIND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try
                                BELGEKALEMLERIYENILE()

                            End If
                        Else
                            ' The warning appears once for each locked row, and the loop goes on
                            ' to the next selected row.
                            MessageBox.Show("Bu Çek Başka Bir Belgeyle İlişkilendirilmiştir. Silmek İçin Bir Üst Belgeyi İptal Etmelisiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    ElseIf ISLEMTIPI = "Senet" Then
                        ' Note branch: it follows the cheque branch step for step, but uses
                        ' TBLSENETHAREKETLERI and its own set of reset variables.
                        SenetDevirKILIT = Nothing : SenetDevirdurum = Nothing : SenetDevirportfoyno = Nothing
                        Try
                            cn.Open()
                            Dim cmdFatura As New OleDbCommand("SELECT * FROM TBLSENETHAREKETLERI WHERE SATIRIND = ?", cn)
                            cmdFatura.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                            DrFatura = cmdFatura.ExecuteReader()
                            Do While DrFatura.Read
                                SenetDevirKILIT = DrFatura("KILIT").ToString
                                SenetDevirportfoyno = DrFatura("PORTFOYNO").ToString
                                SenetDevirdurum = DrFatura("DURUM").ToString

                            Loop
                            cn.Close()
                        Catch ex As Exception
                            cn.Close()
                            MessageBox.Show(ex.Message)
                        End Try

                        ' Same rule as for cheques: a missing or failed lookup leaves KILIT
                        ' Nothing, so the line is kept and the warning shows.
                        If SenetDevirKILIT = "False" Then
                            If SenetDevirdurum = "Ciro Edildi" Then
                                Try
                                    Sorgu = "DELETE FROM TBLBORDROHAREKET where IND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try
                                Try
                                    Sorgu = "DELETE FROM TBLSENETHAREKETLERI where SATIRIND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try

                                Try
                                    ' Example: note portfolio "S4" puts KILIT = 'False' on every
                                    ' TBLSENETHAREKETLERI row with PORTFOYNO "S4" and DURUM
                                    ' 'Portföye Girdi'.
                                    Sorgu = "UPDATE TBLSENETHAREKETLERI SET KILIT = 'False' where PORTFOYNO = ? AND DURUM = 'Portföye Girdi'"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(SenetDevirportfoyno, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try
                                BELGEKALEMLERIYENILE()

                            Else
                                Try
                                    Sorgu = "DELETE FROM TBLBORDROHAREKET where IND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try

                                Try
                                    Sorgu = "DELETE FROM TBLSENETHAREKETLERI where SATIRIND = ?"
                                    Dim Komut As New OleDbCommand(Sorgu, cn)
                                    Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                                    cn.Open()
                                    Komut.CommandText = Sorgu
                                    Komut.ExecuteNonQuery()
                                    cn.Close()
                                Catch ex As Exception
                                    cn.Close()
                                    MsgBox(ex.Message)
                                End Try

                                BELGEKALEMLERIYENILE()
                            End If
                        Else
                            ' Shown per locked note row; the remaining selected rows are still
                            ' processed.
                            MessageBox.Show("Bu Senet Başka Bir Belgeyle İlişkilendirilmiştir. Silmek İçin Bir Üst Belgeyi İptal Etmelisiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    Else
                        ' Every other type, such as cash, bank or credit card, takes this branch
                        ' with no lock check. All three movement tables are cleared by SATIRIND; a
                        ' table with no matching row is affected by zero rows, so one branch
                        ' serves them all.
                        Try
                            Sorgu = "DELETE FROM TBLBORDROHAREKET where IND = ?"
                            Dim Komut As New OleDbCommand(Sorgu, cn)
                            Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                            cn.Open()
                            Komut.CommandText = Sorgu
                            Komut.ExecuteNonQuery()
                            cn.Close()
                        Catch ex As Exception
                            cn.Close()
                            MsgBox(ex.Message)
                        End Try
                        Try
                            Sorgu = "DELETE FROM TBLKREDIKARTIHAREKETLERI where SATIRIND = ?"
                            Dim Komut As New OleDbCommand(Sorgu, cn)
                            Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                            cn.Open()
                            Komut.CommandText = Sorgu
                            Komut.ExecuteNonQuery()
                            cn.Close()
                        Catch ex As Exception
                            cn.Close()
                            MsgBox(ex.Message)
                        End Try
                        Try
                            Sorgu = "DELETE FROM TBLKASAHAREKETLERI where SATIRIND = ?"
                            Dim Komut As New OleDbCommand(Sorgu, cn)
                            Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                            cn.Open()
                            Komut.CommandText = Sorgu
                            Komut.ExecuteNonQuery()
                            cn.Close()
                        Catch ex As Exception
                            cn.Close()
                            MsgBox(ex.Message)
                        End Try
                        Try
                            Sorgu = "DELETE FROM TBLBANKAHAREKETLERI where SATIRIND = ?"
                            Dim Komut As New OleDbCommand(Sorgu, cn)
                            Komut.Parameters.AddWithValue("?", If(satirBORDROIND, ""))
                            cn.Open()
                            Komut.CommandText = Sorgu
                            Komut.ExecuteNonQuery()
                            cn.Close()
                        Catch ex As Exception
                            cn.Close()
                            MsgBox(ex.Message)
                        End Try
                        ' Refresh once per row, as in the other two branches.
                        BELGEKALEMLERIYENILE()
                    End If
                Next
            Catch ex As Exception
                ' Catches errors outside the inner Try blocks, such as reading a grid cell.
                ' Reaching it ends the loop, so the selected rows not yet visited are left as they
                ' are.
                cn.Close()
                MessageBox.Show(ex.Message)
            End Try

        ElseIf Selection = Windows.Forms.DialogResult.No Then
        End If
    End Sub
    ''' <summary>
    ''' Launches the Windows calculator; any failure to start it is swallowed with no message.
    ''' </summary>
    Private Sub HesapMakinesiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HesapMakinesiToolStripMenuItem.Click
        Try
            Process.Start("calc.exe")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This handler and the three OK combo handlers below have one job: any selection change calls
    ''' HESAPLA.
    ''' </summary>
    Private Sub txtPersonelAdi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtPersonelAdi.SelectedIndexChanged
        HESAPLA()
    End Sub
    Private Sub txtOK1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOK1.SelectedIndexChanged
        HESAPLA()
    End Sub
    Private Sub txtOK2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOK2.SelectedIndexChanged
        HESAPLA()
    End Sub
    Private Sub txtOK3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOK3.SelectedIndexChanged
        HESAPLA()
    End Sub
    ''' <summary>
    ''' Adds a line only when the header's date, series, number and branch are all filled in. The
    ''' header values are then passed into the add dialog.
    ''' </summary>
    Private Sub YeniSatırEkleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniSatırEkleToolStripMenuItem.Click
        ' Or (not OrElse) evaluates all four tests, which is harmless here because each is a plain
        ' Text comparison.
        If txtBelgeTarihi.Text = "" Or txtBelgeSeri.Text = "" Or txtBelgeNo.Text = "" Or txtSube.Text = "" Then
            MessageBox.Show("Belge Başlığındaki Zorunlu Alanları Doldurmadan Hareket Ekleyemezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim Detay As New IF_BordroHareketEkle                     'Detay adlı nesneyi Belge Hareket Ekle formundan kopyaladık
            Detay.NERDENGELDI.Text = Me.Text
            Detay.CARIIND.Text = CARIIND.Text
            Detay.BORDROIND.Text = IND.Text
            Detay.BELGETARIHI.Text = txtBelgeTarihi.Text
            ' Convert.ToDecimal throws on empty or non-numeric text, and this handler has no Try.
            ' So txtKurORJ, and txtKalanTutar below, must hold a number in the current culture's
            ' format.
            Detay.KUR = Convert.ToDecimal(txtKurORJ.Text)
            ' The document number is the two header fields joined with nothing between: series "A"
            ' and number "12" give "A12".
            Detay.BORDRONO = txtBelgeSeri.Text & txtBelgeNo.Text
            Detay.SUBE = txtSube.Text
            Detay.KASA = txtKasa.Text
            Detay.KALANTUTAR = Convert.ToDecimal(txtKalanTutar.Text)
            ' When IND reads "0" the dialog is never shown, its DialogResult stays None, and the
            ' OK block below is skipped.
            If IND.Text = "0" Then
            Else
                ' The progress panel is shown while the modal dialog is open; the OK path below
                ' hides it after the refresh.
                ProgressPanel1.Visible = True
                Detay.ShowDialog(Me)
            End If

            ' Only an OK result refreshes the lines and calls HESAPLA.
            If Detay.DialogResult = Windows.Forms.DialogResult.OK Then
                BELGEKALEMLERIYENILE()
                HESAPLA()
                ProgressPanel1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the editor that matches the focused row's type, using its display text. Each editor is
    ''' modeless (Show), so the refresh at the end runs right away, not when editing ends. Types
    ''' other than the three listed open nothing but still get the refresh.
    ''' </summary>
    Private Sub SatırDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SatırDüzenleToolStripMenuItem.Click
        Try
            Dim Hareket As String
            Hareket = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("ISLEMTIPI")

            If Hareket = "Kredi Kartı" Then
                Dim Duzenle As New IF_frmBordroKrediKartDuzenle
                ' Show runs before the fields are set, so the values the editor needs reach it
                ' through BILGILERIGETIR below, not through its Load.
                Duzenle.Show()
                Duzenle.NERDENGELDI.Text = Me.Text
                Duzenle.IND.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("IND")
                ' The credit-card editor gets both the document IND and CARIIND; the cheque editor
                ' gets only the document IND; the note editor gets neither.
                Duzenle.BORDROIND = IND.Text
                Duzenle.CARIIND = CARIIND.Text
                Duzenle.BILGILERIGETIR()
                ' An empty or "0" IND means the focused row has no saved line, so the editor just
                ' opened is closed again.
                If Duzenle.IND.Text = "" Or Duzenle.IND.Text = "0" Then
                    Duzenle.Close()
                Else
                End If

            End If

            If Hareket = "Çek" Then
                Dim Duzenle As New IF_frmBordroCekDuzenle
                Duzenle.Show()
                Duzenle.NERDENGELDI.Text = Me.Text
                Duzenle.IND.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("IND")
                Duzenle.BORDROIND = IND.Text
                Duzenle.BILGILERIGETIR()
                If Duzenle.IND.Text = "" Or Duzenle.IND.Text = "0" Then
                    Duzenle.Close()
                Else
                End If

            End If

            If Hareket = "Senet" Then
                Dim Duzenle As New IF_frmBordroSenetDuzenle
                Duzenle.Show()
                Duzenle.NERDENGELDI.Text = Me.Text
                Duzenle.IND.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("IND")
                Duzenle.BILGILERIGETIR()
                If Duzenle.IND.Text = "" Or Duzenle.IND.Text = "0" Then
                    Duzenle.Close()
                Else
                End If

            End If

        Catch ex As Exception

        End Try

        ' Runs after every path, including exceptions swallowed above, and hides the panel whether
        ' or not the add handler left it visible.
        BELGEKALEMLERIYENILE()
        HESAPLA()
        ProgressPanel1.Visible = False
    End Sub

    ''' <summary>
    ''' Shows cheque or note details for the focused row. The detail form is created up front but
    ''' shown only for the "Çek" or "Senet" types. Any exception, such as having no focused row, is
    ''' swallowed silently.
    ''' </summary>
    Private Sub ÇekSenetDetaylarıGösterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÇekSenetDetaylarıGösterToolStripMenuItem.Click
        Dim PORTFOYNO As String
        Dim Detay As New IF_frmCekSenetDetaylari
        Try
            PORTFOYNO = FATURAGRIDVIEW.GetFocusedRowCellValue("PORTFOYNO").ToString
            ' A row with an empty portfolio number is not a cheque or note line, so nothing is
            ' opened.
            If PORTFOYNO = "" Then

            Else
                Dim ISLEMTIPI As String = FATURAGRIDVIEW.GetFocusedRowCellValue("ISLEMTIPI").ToString
                If ISLEMTIPI = "Çek" Then

                    Detay.Show()
                    Detay.PORTFOYNO.Text = FATURAGRIDVIEW.GetFocusedRowCellValue("PORTFOYNO").ToString
                    ' The cheque view also receives the cheque number; the note view below
                    ' receives only the portfolio number.
                    Detay.CEKNO.Text = FATURAGRIDVIEW.GetFocusedRowCellValue("CEKNO").ToString
                    Detay.CEKGOSTER()
                ElseIf ISLEMTIPI = "Senet" Then

                    Detay.Show()
                    Detay.PORTFOYNO.Text = FATURAGRIDVIEW.GetFocusedRowCellValue("PORTFOYNO").ToString
                    Detay.SENETGOSTER()
                Else

                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Polled on each tick: with 0 or 1 grid rows the new-line hint label shows, and from 2 rows up
    ''' it is hidden.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If FATURAGRIDVIEW.RowCount > 1 Then
            lblYeniSatirUyarisi.Visible = False
        Else
            lblYeniSatirUyarisi.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' On the grid's new-item row, the Down arrow or the keypad plus key opens the add dialog, just
    ''' as the menu item does. Keys on any other row are ignored.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_KeyDown(sender As Object, e As KeyEventArgs) Handles FATURAGRIDVIEW.KeyDown
        Try
            ' IsNewItemRow returns a Boolean, which is compared here with the text "True".
            If FATURAGRIDVIEW.IsNewItemRow(FATURAGRIDVIEW.FocusedRowHandle) = "True" Then
                If e.KeyCode = Keys.Down Then

                    Call YeniSatırEkleToolStripMenuItem.PerformClick()
                End If
                If e.KeyCode = Keys.Add Then
                    Call YeniSatırEkleToolStripMenuItem.PerformClick()
                End If

            Else
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The second context-menu items all forward with PerformClick, so add, edit, delete and
    ''' details each keep one implementation.
    ''' </summary>
    Private Sub YeniSatırEkleToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles YeniSatırEkleToolStripMenuItem1.Click
        YeniSatırEkleToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Forwards to the edit handler, which picks the editor from the focused row's type.
    ''' </summary>
    Private Sub İşlemDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles İşlemDüzenleToolStripMenuItem.Click
        SatırDüzenleToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Forwards to the delete handler, so the confirmation prompt and the lock checks apply here
    ''' too.
    ''' </summary>
    Private Sub SeçiliSatırlarıSilToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SeçiliSatırlarıSilToolStripMenuItem1.Click
        SeçiliSatırlarıSilToolStripMenuItem.PerformClick()

    End Sub

    ''' <summary>
    ''' Forwards to the details handler for the focused cheque or note row.
    ''' </summary>
    Private Sub ÇekSenetDetaylarıGösterToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÇekSenetDetaylarıGösterToolStripMenuItem1.Click
        ÇekSenetDetaylarıGösterToolStripMenuItem.PerformClick()

    End Sub
End Class
