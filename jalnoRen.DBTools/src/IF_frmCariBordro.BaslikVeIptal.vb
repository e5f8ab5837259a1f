' Saves edits to a slip header and to its matching current-account movement, sets which grid
' columns can be edited for each row type, and cancels a whole slip across every related movement
' table. BELGEBASLIKGUNCELLE reads the header text boxes, converts the date, rate and total, and
' writes them first to TBLBORDROBASLIK by IND and then to TBLCARIHAREKETLERI rows with the same
' IND and the form caption. Cancelling first counts locked cheque and note rows and deletes only
' when both counts are zero. The deletes, the unlocks of remaining portfolio items and the unlock
' of the closed invoice then follow in that order. The form caption (Me.Text) acts as the document
' type in both the writes and the deletes, so it must match what was stored. The menu handlers
' open the settings, print and account forms, each filled with this slip's values.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.Win32


Partial Public Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub BELGEBASLIKGUNCELLE()
        ' The two writes below take turns opening and closing this one connection. They run in
        ' separate Try blocks with no transaction, so a failed header update still lets the
        ' account movement update run.
        Dim connect As OleDb.OleDbConnection = GetCn()

        Dim BELGETARIHI As Date
        ' This conversion runs outside any Try, so a date text that cannot be parsed throws out of
        ' the method before anything is written.
        BELGETARIHI = Convert.ToDateTime(txtBelgeTarihi.Text).ToString

        Dim BELGEKURU As Decimal
        BELGEKURU = 0
        ' As with the date, an empty or non-numeric rate throws here, before any write. The text
        ' is parsed with the current culture, so the decimal separator must match it.
        BELGEKURU = Convert.ToDecimal(txtKurORJ.Text).ToString

        Dim GENELTOPLAM As Decimal
        GENELTOPLAM = 0
        GENELTOPLAM = Convert.ToDecimal(txtAnaToplam.Text).ToString

        Try
            connect.Open()

            ' OleDb placeholders are positional. The AddWithValue calls below must follow the
            ' order of the ? marks, and their names are only labels. EDTDATE is filled by the
            ' database's GETDATE() instead of a parameter.
            Dim BELGEBASLIKGUNCELLE As New OleDb.OleDbCommand("UPDATE TBLBORDROBASLIK SET BELGETIPI = ?, EVRAKTIPI = ?, BELGETARIHI = ?, BELGESERI = ?, BELGESERINO = ?, BELGENO = ?, PARABIRIMI = ?, CARIIND = ?, CARIKODU = ?, CARIADI = ?, SUBE = ?, KASA = ?, PERSONEL = ?, OK1 = ?, OK2 = ?, OK3 = ?, BELGEKURU = ?, ACIKLAMA = ?, ALTBELGEIND = ?, GENELTOPLAM = ?, EDTUSER = ?, EDTDATE = GETDATE() WHERE IND = ?", connect)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("BELGETIPI", Me.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("EVRAKTIPI", txtEvrakTipi.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("BELGETARIHI", BELGETARIHI)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("BELGESERI", txtBelgeSeri.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("BELGESERINO", txtBelgeNo.Text)
            ' The document number is the series joined to the number: series "A" and number "0012"
            ' give "A0012". The same value is written to the account movement further down.
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("CARIIND", CARIIND.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("CARIKODU", txtCariKodu.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("CARIADI", txtCariAdi.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("SUBE", txtSube.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("KASA", txtKasa.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("PERSONEL", txtPersonelAdi.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("OK1", txtOK1.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("OK2", txtOK2.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("OK3", txtOK3.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("BELGEKURU", BELGEKURU)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("ACIKLAMA", TXT_ALTACIKLAMA.Text)
            ' The closed invoice IND is stored as ALTBELGEIND. The cancel handler treats "0" in
            ' this box as no invoice to unlock.
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("ALTBELGEIND", KAPATILANFATURAIND.Text)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("GENELTOPLAM", GENELTOPLAM)
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("EDTUSER", OleHelper.UserName)
            ' IND comes last because it fills the ? in the WHERE clause.
            BELGEBASLIKGUNCELLE.Parameters.AddWithValue("IND", IND.Text)
            BELGEBASLIKGUNCELLE.ExecuteNonQuery()
            connect.Close()
        Catch ex As Exception
            connect.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            connect.Open()
            ' Matches on both BELGEIND and BELGETIPI, so only account movements that carry this
            ' slip's IND and the current caption are changed. Rows of other document types with
            ' the same IND are left alone.
            Dim BELGEINDGUNCELLE As New OleDb.OleDbCommand("UPDATE TBLCARIHAREKETLERI SET CARIIND = ?,BELGENO=?,PARABIRIMI = ?,OK1=?,OK2=?,OK3=?,ACIKLAMA=?,TARIH = ?,KUR = ?, BORC = ?, ALACAK = ? WHERE BELGEIND = ? AND BELGETIPI = ?", connect)
            BELGEINDGUNCELLE.Parameters.AddWithValue("CARIIND", CARIIND.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("OK1", txtOK1.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("OK2", txtOK2.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("OK3", txtOK3.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("ACIKLAMA", TXT_ALTACIKLAMA.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("TARIH", BELGETARIHI)
            BELGEINDGUNCELLE.Parameters.AddWithValue("KUR", BELGEKURU)
            ' The direction depends on the caption: a Giriş slip credits the account and a Çıkış
            ' slip debits it, and their returns (İade) are reversed. For a total of 1500, Giriş writes
            ' BORC 0 and ALACAK 1500, and Çıkış writes BORC 1500 and ALACAK 0.
            If Me.Text = "Cari Giriş Bordrosu" Or Me.Text = "Cari Çıkış Bordrosu (İade)" Then
                BELGEINDGUNCELLE.Parameters.AddWithValue("BORC", 0)
                BELGEINDGUNCELLE.Parameters.AddWithValue("ALACAK", GENELTOPLAM)
            ElseIf Me.Text = "Cari Çıkış Bordrosu" Or Me.Text = "Cari Giriş Bordrosu (İade)" Then
                BELGEINDGUNCELLE.Parameters.AddWithValue("BORC", GENELTOPLAM)
                BELGEINDGUNCELLE.Parameters.AddWithValue("ALACAK", 0)
            End If
            ' If the caption matches none of the four texts, BORC and ALACAK are never added. The
            ' list then has two values fewer than the ? marks, the provider rejects the command,
            ' and the Catch shows its message.
            BELGEINDGUNCELLE.Parameters.AddWithValue("BELGEIND", IND.Text)
            BELGEINDGUNCELLE.Parameters.AddWithValue("BELGETIPI", Me.Text)

            BELGEINDGUNCELLE.ExecuteNonQuery()
            connect.Close()

        Catch ex As Exception
            connect.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rows whose ISLEMTIPI is Nakit, Dekont or EFT/Havale make TUTAR and ACIKLAMA editable. Any
    ''' other value, including an empty one, makes them read-only along with PORTFOYNO. PORTFOYNO is
    ''' only ever set to read-only here and is not reopened by the three editable cases. If reading
    ''' the cell throws, the empty Catch leaves the column settings as they were.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles FATURAGRIDVIEW.FocusedRowChanged
        Try
            If FATURAGRIDVIEW.GetFocusedRowCellValue("ISLEMTIPI").ToString = "Nakit" Then
                Dim TUTARKOLONU As GridColumn = FATURAGRIDVIEW.Columns("TUTAR")
                Dim ACIKLAMAKOLONU As GridColumn = FATURAGRIDVIEW.Columns("ACIKLAMA")
                TUTARKOLONU.OptionsColumn.ReadOnly = False
                ACIKLAMAKOLONU.OptionsColumn.ReadOnly = False
            ElseIf FATURAGRIDVIEW.GetFocusedRowCellValue("ISLEMTIPI").ToString = "Dekont" Then
                Dim TUTARKOLONU As GridColumn = FATURAGRIDVIEW.Columns("TUTAR")
                Dim ACIKLAMAKOLONU As GridColumn = FATURAGRIDVIEW.Columns("ACIKLAMA")
                TUTARKOLONU.OptionsColumn.ReadOnly = False
                ACIKLAMAKOLONU.OptionsColumn.ReadOnly = False
            ElseIf FATURAGRIDVIEW.GetFocusedRowCellValue("ISLEMTIPI").ToString = "EFT/Havale" Then
                Dim TUTARKOLONU As GridColumn = FATURAGRIDVIEW.Columns("TUTAR")
                Dim ACIKLAMAKOLONU As GridColumn = FATURAGRIDVIEW.Columns("ACIKLAMA")
                TUTARKOLONU.OptionsColumn.ReadOnly = False
                ACIKLAMAKOLONU.OptionsColumn.ReadOnly = False
            Else
                ' This branch covers every ISLEMTIPI value not listed above.
                Dim TUTARKOLONU As GridColumn = FATURAGRIDVIEW.Columns("TUTAR")
                Dim ACIKLAMAKOLONU As GridColumn = FATURAGRIDVIEW.Columns("ACIKLAMA")
                Dim PORTFOYNOCOL As GridColumn = FATURAGRIDVIEW.Columns("PORTFOYNO")
                PORTFOYNOCOL.OptionsColumn.ReadOnly = True
                TUTARKOLONU.OptionsColumn.ReadOnly = True
                ACIKLAMAKOLONU.OptionsColumn.ReadOnly = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Totals are recalculated through HESAPLA each time the row count changes, including after
    ''' ValidateRow deletes an empty row.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_RowCountChanged(sender As Object, e As EventArgs) Handles FATURAGRIDVIEW.RowCountChanged
        HESAPLA()
    End Sub

    ''' <summary>
    ''' When the grid validates a row, a row with no IND value is removed instead of kept.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles FATURAGRIDVIEW.ValidateRow

        Dim INDKONTROL As String = Nothing

        Try
            ' If the cell has no value, ToString throws and INDKONTROL stays Nothing. VB compares
            ' Nothing = "" as True, so that row is deleted as well.
            INDKONTROL = FATURAGRIDVIEW.GetFocusedRowCellValue("IND").ToString

        Catch ex As Exception

        End Try

        If INDKONTROL = "" Then
            FATURAGRIDVIEW.DeleteRow(FATURAGRIDVIEW.FocusedRowHandle)

        Else

        End If

    End Sub

    ''' <summary>
    ''' The timer polls the header fields. GroupControl3 is enabled only while date, series, number
    ''' and branch are all non-empty, so its controls cannot be used before these fields are filled.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If txtBelgeTarihi.Text = "" Or txtBelgeSeri.Text = "" Or txtBelgeNo.Text = "" Or txtSube.Text = "" Then
            GroupControl3.Enabled = False
        Else
            GroupControl3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Cancelling needs a Yes answer and no locked portfolio items. Only then does it delete the
    ''' slip from every movement table, unlock the remaining items and close the form.
    ''' </summary>
    Private Sub BelgeyiİptalEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeyiİptalEtToolStripMenuItem.Click
        Dim result As DialogResult
        result = MessageBox.Show("Belgeyi Silmek İstediğinizden Emin misiniz?", "Belge Sil?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' The connection is created before the answer is checked but is used only on Yes.
        Dim connect As OleDb.OleDbConnection = GetCn()
        If result = Windows.Forms.DialogResult.Yes Then
            Dim ÇEKSAYI As String
            Dim SENETSAYI As String
            ÇEKSAYI = "0"
            SENETSAYI = "0"
            ' COUNT always returns one row, so the loop reads it once. The count is stored as
            ' text, for example 3 becomes "3", and any value other than "0" blocks the delete.
            Try
                connect.Open()
                Dim ÇEKSAYICEK As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT COUNT(IND) AS CEKSAYI FROM TBLCEKHAREKETLERI WHERE DURUM = 'Portföye Girdi' AND KILIT = 'True' AND BELGEIND = ?", connect)
                ÇEKSAYICEK.Parameters.AddWithValue("BELGEIND", IND.Text)
                Dim ÇEKSAYIOKU As OleDb.OleDbDataReader
                ÇEKSAYIOKU = ÇEKSAYICEK.ExecuteReader
                While ÇEKSAYIOKU.Read
                    ÇEKSAYI = ÇEKSAYIOKU.Item("CEKSAYI")
                End While
                connect.Close()
            Catch ex As Exception
                connect.Close()
                MessageBox.Show(ex.Message)
                ' If either count fails, the handler exits here before anything is deleted.
                Exit Sub
            End Try
            Try
                connect.Open()
                ' Does the same locked-row count as the cheque query but against
                ' TBLSENETHAREKETLERI. The variable names are reused from the cheque block.
                Dim ÇEKSAYICEK As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT COUNT(IND) AS SENETSAYI FROM TBLSENETHAREKETLERI WHERE DURUM = 'Portföye Girdi' AND KILIT = 'True' AND BELGEIND = ?", connect)
                ÇEKSAYICEK.Parameters.AddWithValue("BELGEIND", IND.Text)
                Dim ÇEKSAYIOKU As OleDb.OleDbDataReader
                ÇEKSAYIOKU = ÇEKSAYICEK.ExecuteReader
                While ÇEKSAYIOKU.Read
                    SENETSAYI = ÇEKSAYIOKU.Item("SENETSAYI")
                End While
                connect.Close()
            Catch ex As Exception
                connect.Close()
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try

            ' Both counts are compared as strings and must both be exactly "0".
            If ÇEKSAYI = "0" And SENETSAYI = "0" Then


                ' Each delete has its own Try and there is no transaction. A failure shows a
                ' message and the next step still runs.
                Try
                    connect.Open()
                    Dim BELGEBASLIKSIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLBORDROBASLIK WHERE IND = ?", connect)
                    BELGEBASLIKSIL.Parameters.AddWithValue("IND", IND.Text)
                    BELGEBASLIKSIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    ' The slip lines are matched by BELGEIND alone, with no type filter.
                    Dim BELGEINDSIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLBORDROHAREKET WHERE BELGEIND = ?", connect)
                    BELGEINDSIL.Parameters.AddWithValue("BELGEIND", IND.Text)
                    BELGEINDSIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    ' The account, credit card and cash deletes filter on the caption as
                    ' BELGETIPI. Rows of other document types sharing this IND stay.
                    Dim CARIHAREKETSIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLCARIHAREKETLERI WHERE BELGETIPI = ? AND BELGEIND = ?", connect)
                    CARIHAREKETSIL.Parameters.AddWithValue("BELGETIPI", Me.Text)
                    CARIHAREKETSIL.Parameters.AddWithValue("BELGEIND", IND.Text)
                    CARIHAREKETSIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    Dim KREDIKARTISIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLKREDIKARTIHAREKETLERI WHERE BELGETIPI = ? AND BELGEIND = ?", connect)
                    KREDIKARTISIL.Parameters.AddWithValue("BELGETIPI", Me.Text)
                    KREDIKARTISIL.Parameters.AddWithValue("BELGEIND", IND.Text)
                    KREDIKARTISIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    ' Only unlocked portfolio cheques of this slip are removed. Locked ones would
                    ' already have stopped the cancel, and rows with any other DURUM are kept.
                    Dim CEKHAREKETSIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLCEKHAREKETLERI WHERE DURUM = 'Portföye Girdi' AND KILIT = 'False' AND BELGEIND = ?", connect)
                    CEKHAREKETSIL.Parameters.AddWithValue("BELGEIND", IND.Text)
                    CEKHAREKETSIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    Dim SENETSIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLSENETHAREKETLERI WHERE DURUM = 'Portföye Girdi' AND KILIT = 'False' AND BELGEIND = ?", connect)
                    SENETSIL.Parameters.AddWithValue("BELGEIND", IND.Text)
                    SENETSIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    Dim KASAHAREKETSIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLKASAHAREKETLERI WHERE BELGETIPI = ? AND BELGEIND = ?", connect)
                    KASAHAREKETSIL.Parameters.AddWithValue("BELGETIPI", Me.Text)
                    KASAHAREKETSIL.Parameters.AddWithValue("BELGEIND", IND.Text)
                    KASAHAREKETSIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try
                Try
                    connect.Open()
                    ' Bank rows are matched by the fixed type 'EFT/Havale Giriş', not by the
                    ' caption.
                    Dim BANKAHAREKETSIL As OleDb.OleDbCommand = New OleDb.OleDbCommand("DELETE FROM TBLBANKAHAREKETLERI WHERE BELGETIPI = 'EFT/Havale Giriş' AND BELGEIND = ?", connect)
                    BANKAHAREKETSIL.Parameters.AddWithValue("BELGEIND", IND.Text)
                    BANKAHAREKETSIL.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    ' Runs after the deletes above, so the subquery sees only this slip's cheque
                    ' rows that were not removed. If none remain the subquery is empty, the
                    ' comparison matches no row and no cheque is unlocked.
                    Dim PORTFOYDAKÇEKSENETLERİGÜNCELLE As OleDb.OleDbCommand = New OleDb.OleDbCommand("UPDATE TBLCEKHAREKETLERI SET KILIT = 'False' WHERE DURUM = 'Portföye Girdi' AND PORTFOYNO IN (SELECT PORTFOYNO FROM TBLCEKHAREKETLERI WHERE BELGEIND = ?)", connect)
                    PORTFOYDAKÇEKSENETLERİGÜNCELLE.Parameters.AddWithValue("BELGEIND", IND.Text)
                    PORTFOYDAKÇEKSENETLERİGÜNCELLE.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                Try
                    connect.Open()
                    ' Does for notes what the cheque unlock above does for cheques, and it also
                    ' runs after the note delete.
                    Dim PORTFOYDAKÇEKSENETLERİGÜNCELLE As OleDb.OleDbCommand = New OleDb.OleDbCommand("UPDATE TBLSENETHAREKETLERI SET KILIT = 'False' WHERE DURUM = 'Portföye Girdi' AND PORTFOYNO IN (SELECT PORTFOYNO FROM TBLSENETHAREKETLERI WHERE BELGEIND = ?)", connect)
                    PORTFOYDAKÇEKSENETLERİGÜNCELLE.Parameters.AddWithValue("BELGEIND", IND.Text)
                    PORTFOYDAKÇEKSENETLERİGÜNCELLE.ExecuteNonQuery()
                    connect.Close()
                Catch ex As Exception
                    connect.Close()
                    MessageBox.Show(ex.Message)
                End Try

                ' "0" means no invoice was closed by this slip. Any other value unlocks the
                ' invoice header with that IND.
                If KAPATILANFATURAIND.Text = "0" Then

                Else
                    Try
                        connect.Open()
                        Dim FATURABASLIKGUNCELLE As OleDb.OleDbCommand = New OleDb.OleDbCommand("UPDATE TBLFATBASLIK SET KILIT = 'False' WHERE IND = ?", connect)
                        FATURABASLIKGUNCELLE.Parameters.AddWithValue("IND", KAPATILANFATURAIND.Text)
                        FATURABASLIKGUNCELLE.ExecuteNonQuery()
                        connect.Close()
                    Catch ex As Exception
                        connect.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                End If
                ' The form closes after all steps, even if some of them showed an error.
                Me.Close()


            Else
                ' Nothing is deleted when locked cheques or notes exist.
                MessageBox.Show("Bu Belgede Kilitli Hareketler Var. Belgeyi İptal Etmek İçin Önce Kilitli Hareketleri İptal Etmelisiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        ElseIf result = DialogResult.No Then

        End If
    End Sub

    ''' <summary>
    ''' The caption must be set on the settings form before ESKIBILGILERIGETIR runs, so that it
    ''' loads the settings for this document type.
    ''' </summary>
    Private Sub BelgeAyarlarıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeAyarlarıToolStripMenuItem.Click
        Dim frm As New IF_frmBelgeAyarlari
        frm.Show()
        frm.BELGETIPI.Text = Me.Text
        frm.ESKIBILGILERIGETIR()
    End Sub

    Private Sub BelgeYazdırToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeYazdırToolStripMenuItem.Click
        Dim frm As New IF_frmBelgeYazdir
        frm.Show()
        frm.BELGEIND.Text = Me.IND.Text
        frm.CARIIND.Text = Me.CARIIND.Text
        frm.BELGETIPI.Text = Me.Text
        Try
            ' The design folder is read from HKEY_CURRENT_USER\ILKDESK\BelgeAyarlari, value
            ' CRBGIRDIZAYN. If the key or value is missing, the chained call throws, the empty
            ' Catch swallows it, and the path text stays as it was.
            frm.DIZAYNYOLU.Text = Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("CRBGIRDIZAYN").ToString
        Catch ex As Exception

        End Try
        ' With no design folder, the print form is closed again and the user is sent to the
        ' settings. Otherwise the designs in the folder are listed.
        If frm.DIZAYNYOLU.Text = "" Then
            frm.Close()
            MessageBox.Show("Dizayn Klasörü Boş! Belge Ayarlarından Dizayn Klasörü Seçiniz.", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Else
            frm.DIZAYNLARIGOSTER()
        End If


    End Sub

    ''' <summary>
    ''' Opens the account card with this slip's CARIIND before loading its data. Any error is
    ''' swallowed and nothing is shown.
    ''' </summary>
    Private Sub CariDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CariDüzenleToolStripMenuItem.Click
        Try
            Dim frm As New IF_frmCariKart
            frm.Show()
            frm.IND.Text = Me.CARIIND.Text
            frm.ESKIBILGILERIGETIR()
        Catch ex As Exception

        End Try

    End Sub


End Class
