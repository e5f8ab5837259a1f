' Lets the user pick an active account card (TBLCARI rows with DURUM = 'Aktif') and hands the
' choice on according to the document type text held in BELGETIPI. ShowList stores that text and
' loads the grid, so it must be called before the form is shown. The OK button, a double-click or
' Enter then read the chosen row's IND and either open a stock document or bordro form, fill a
' transfer form, or store the row in the public Secilen fields for the caller. The grid layout is
' restored from, and saved to, one shared XML file.
Imports DevExpress.Utils
Imports System.Data.OleDb
Partial Public Class IF_frmCariKartAra

    ''' <summary>
    ''' The three Secilen fields are set only by the "Belge Kopyala" and "E-Dönüşüm Cari Kart Seç"
    ''' branches; otherwise they keep their initial values.
    ''' </summary>
    Public SecilenCariIND As Integer = 0
    Public SecilenCariKodu As String = ""
    Public SecilenCariAdi As String = ""
    Private Sub btnKapat_Click(sender As Object, e As EventArgs) Handles btnKapat.Click
        Me.Close()
    End Sub
    Private Sub frmCariKartAra_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every close ends as OK, including one from btnKapat, so a caller cannot tell a real
        ' choice from DialogResult alone and must look at the Secilen fields instead.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub frmCariKartAra_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' F4 edits the selected card through the same path as the edit button, and F3 turns the
        ' grid's auto filter row on or off.
        If e.KeyCode = Keys.F4 Then btnDuzenle.PerformClick()
        If e.KeyCode = Keys.F3 Then
            If Not CARIKARTARAGW.OptionsView.ShowAutoFilterRow Then
                CARIKARTARAGW.OptionsView.ShowAutoFilterRow = True
            Else
                CARIKARTARAGW.OptionsView.ShowAutoFilterRow = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each call replaces the document type and reloads the grid from the database.
    ''' </summary>
    Public Sub ShowList(ByVal _BelgeTipi As String, Optional ByVal FiltreGoster As Boolean = False)
        BELGETIPI.Text = _BelgeTipi
        CARIKARTARAYENILE()
    End Sub
    ''' <summary>
    ''' Lists only rows with DURUM = 'Aktif'. On any failure the grid keeps its previous data and a
    ''' message is shown.
    ''' </summary>
    Sub CARIKARTARAYENILE()
        ' The connection settings come from the UDL file whose path OleHelper supplies.
        Dim Conn As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Try
            Conn.Open()
            Dim Komut As New OleDbCommand("SELECT * FROM TBLCARI WHERE DURUM = 'Aktif'", Conn)
            Dim da As New OleDbDataAdapter(Komut)
            Dim ds As New DataTable
            da.Fill(ds)
            ' Each refresh binds a fresh DataTable, so there is no merge with rows from an earlier
            ' load.
            CARIKARTARAGD.DataSource = ds
            Komut.Dispose() : Conn.Close()
            ' The layout is applied after binding so that saved column settings match the columns
            ' of the new table. A missing or unreadable layout file leaves the default layout and
            ' shows no message.
            Try : CARIKARTARAGW.RestoreLayoutFromXml("View/Layout/CariKartAra.idll") : Catch ex As Exception : End Try
        Catch ex As Exception
            Conn.Close()
            MessageBox.Show(ex.Message, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The list reloads only when the card form returns OK. Any exception here is swallowed, so
    ''' nothing is shown to the user.
    ''' </summary>
    Sub YENICARIKART()
        Try
            Dim MusteriKart As New IF_frmCariKart
            MusteriKart.IND.Text = "0"
            MusteriKart.ShowDialog(Me)
            If MusteriKart.DialogResult = Windows.Forms.DialogResult.OK Then
                CARIKARTARAYENILE()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmCariKartAra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    Private Sub btnTamam_Click(sender As Object, e As EventArgs) Handles btnTamam.Click
        ' Each of these stock document and receipt types goes to IF_frmStokBelge. A BELGETIPI text
        ' that matches no branch below does nothing when OK is pressed.
        If BELGETIPI.Text = "Satış Faturası" Or BELGETIPI.Text = "Alış Faturası" Or BELGETIPI.Text = "Satış İrsaliyesi" Or BELGETIPI.Text = "Alış İrsaliyesi" _
        Or BELGETIPI.Text = "Alınan Teklif" Or BELGETIPI.Text = "Verilen Teklif" Or BELGETIPI.Text = "Verilen Sipariş" Or BELGETIPI.Text = "Alınan Sipariş" Or BELGETIPI.Text = "Peşin Satış Faturası" _
        Or BELGETIPI.Text = "Peşin İade Faturası" Or BELGETIPI.Text = "Alış Faturası (İade)" Or BELGETIPI.Text = "Satış Faturası (İade)" Or BELGETIPI.Text = "Giriş Fişi (İade)" Or BELGETIPI.Text = "Çıkış Fişi (İade)" _
        Or BELGETIPI.Text = "Alış İrsaliyesi (İade)" Or BELGETIPI.Text = "Satış İrsaliyesi (İade)" Or BELGETIPI.Text = "Giriş Fişi" Or BELGETIPI.Text = "Çıkış Fişi" Then
            Try
                Dim Belge As New IF_frmStokBelge
                ' Contains matches both the plain and the "(İade)" forms of the receipt types, and
                ' the tax type is set before ShowBelge is called.
                If BELGETIPI.Text.Contains("Giriş Fişi") Or BELGETIPI.Text.Contains("Çıkış Fişi") Then
                    Belge.txtVergiTipi.Text = "G"
                End If
                ' This branch uses the focused row. If no row is focused, the cell value is
                ' Nothing, ToString throws, and the catch shows the "no card selected" message.
                Belge.ShowBelge(0, BELGETIPI.Text, Convert.ToInt32(CARIKARTARAGW.GetFocusedRowCellValue("IND").ToString()), False)
                Belge.ShowDialog(Me)
                ' The picker closes only after the document dialog returns.
                Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        ElseIf BELGETIPI.Text = "Cari Giriş Bordrosu" Or BELGETIPI.Text = "Cari Çıkış Bordrosu" Then
            Try
                Dim Bordro As New IF_frmCariBordro
                Bordro.ShowBelge(0, BELGETIPI.Text, Convert.ToInt32(CARIKARTARAGW.GetFocusedRowCellValue("IND").ToString()))
                Bordro.ShowDialog(Me)
                Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        ElseIf BELGETIPI.Text = "Cari Çıkış Bordrosu (Çek Ciro Et)" Then
            Try
                Dim Bordro As New IF_frmCariBordro
                ' The cheque-endorsement variant opens the plain "Cari Çıkış Bordrosu" type; the
                ' suffix serves only to select this branch. The senet variant below works the same
                ' way.
                Bordro.ShowBelge(0, "Cari Çıkış Bordrosu", Convert.ToInt32(CARIKARTARAGW.GetFocusedRowCellValue("IND").ToString()))
                Bordro.ShowDialog(Me)
                Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        ElseIf BELGETIPI.Text = "Cari Çıkış Bordrosu (Senet Ciro Et)" Then
            Try
                Dim Bordro As New IF_frmCariBordro
                Bordro.ShowBelge(0, "Cari Çıkış Bordrosu", Convert.ToInt32(CARIKARTARAGW.GetFocusedRowCellValue("IND").ToString()))
                Bordro.ShowDialog(Me)
                Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        ElseIf BELGETIPI.Text = "Banka Hareket Bordrosu" Then
        ElseIf BELGETIPI.Text = "Cari Virman Çıkış Carisi" Then
            Try
                ' The transfer branches take the first selected row. With no selection the array
                ' is empty, so Selrow(0) throws and the catch shows the message.
                Dim Selrow() As Integer = Me.CARIKARTARAGW.GetSelectedRows()
                ' Opened from a transfer, the choice goes back to that transfer; otherwise a new one opens.
                Dim Virman As IF_frmCariVirman = If(TryCast(Owner, IF_frmCariVirman), New IF_frmCariVirman)
                Virman.CIKIS_CARIIND.Text = CARIKARTARAGW.GetRowCellValue(Selrow(0), "IND").ToString().Trim()
                ' The outgoing account's IND is written before its details are loaded.
                Virman.CIKIS_CARIBILGILERI()
                ' When the owning transfer form is reused, it is already open, so only this picker
                ' closes.
                If Virman IsNot Owner Then Virman.ShowDialog(Me)
                Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        ElseIf BELGETIPI.Text = "Cari Virman Giriş Carisi" Then
            Try
                Dim Selrow() As Integer = Me.CARIKARTARAGW.GetSelectedRows()
                ' This mirrors the outgoing branch, but fills the incoming account of the
                ' transfer.
                Dim Virman As IF_frmCariVirman = If(TryCast(Owner, IF_frmCariVirman), New IF_frmCariVirman)
                Virman.GIRIS_CARIIND.Text = CARIKARTARAGW.GetRowCellValue(Selrow(0), "IND").ToString().Trim()
                Virman.GIRIS_CARIBILGILERI()
                If Virman IsNot Owner Then Virman.ShowDialog(Me)
                Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        ElseIf BELGETIPI.Text = "Belge Kopyala" Then
            Try
                Dim Selrow() As Integer = Me.CARIKARTARAGW.GetSelectedRows()
                ' The copy branch returns the row's IND, FIRMAKODU and FIRMAUNVANI to the caller
                ' through the public fields, which it reads after ShowDialog returns.
                SecilenCariIND = Convert.ToInt32(CARIKARTARAGW.GetRowCellValue(Selrow(0), "IND").ToString().Trim())
                SecilenCariKodu = CARIKARTARAGW.GetRowCellValue(Selrow(0), "FIRMAKODU").ToString()
                SecilenCariAdi = CARIKARTARAGW.GetRowCellValue(Selrow(0), "FIRMAUNVANI").ToString()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        ElseIf BELGETIPI.Text = "E-Dönüşüm Cari Kart Seç" Then
            Try
                Dim Selrow() As Integer = Me.CARIKARTARAGW.GetSelectedRows()
                ' This branch works the same way as the copy branch, for choosing an account card
                ' in the E-Dönüşüm flow.
                SecilenCariIND = Convert.ToInt32(CARIKARTARAGW.GetRowCellValue(Selrow(0), "IND").ToString().Trim())
                SecilenCariKodu = CARIKARTARAGW.GetRowCellValue(Selrow(0), "FIRMAKODU").ToString()
                SecilenCariAdi = CARIKARTARAGW.GetRowCellValue(Selrow(0), "FIRMAUNVANI").ToString()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Catch ex As Exception
                MessageBox.Show("Cari Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If
    End Sub
    Private Sub CARIKARTARAGW_DoubleClick(sender As Object, e As EventArgs) Handles CARIKARTARAGW.DoubleClick
        ' A double-click and Enter both go through btnTamam, so all choice handling stays in one
        ' place.
        btnTamam.PerformClick()
    End Sub
    Private Sub CARIKARTARAGW_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CARIKARTARAGW.KeyDown
        If e.KeyCode = Keys.Enter Then btnTamam.PerformClick()
    End Sub
    Private Sub btnDuzenle_Click(sender As Object, e As EventArgs) Handles btnDuzenle.Click
        Try
            Dim MusteriKart As New IF_frmCariKart
            ' Editing uses the first selected row. With no selection, Selrow(0) throws and the
            ' "nothing to edit" warning is shown.
            Dim Selrow() As Integer = Me.CARIKARTARAGW.GetSelectedRows()
            MusteriKart.IND.Text = CARIKARTARAGW.GetRowCellValue(Selrow(0), "IND").ToString().Trim()
            ' The card's IND is set before its existing data is loaded.
            MusteriKart.ESKIBILGILERIGETIR()
            MusteriKart.ShowDialog(Me)
            ' The grid reloads only when the card form returns OK, so cancelled edits cost no
            ' round trip to the database.
            If MusteriKart.DialogResult = Windows.Forms.DialogResult.OK Then CARIKARTARAYENILE()
        Catch ex As Exception
            MessageBox.Show("Düzenlemek İçin Kart Seçmediniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        YENICARIKART()
    End Sub
    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        ' Column changes made in the customization window last only until the next reload unless
        ' they are saved through the save menu item.
        CARIKARTARAGW.ShowCustomization()
    End Sub
    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        Try
            ' This is the same relative path CARIKARTARAYENILE restores from, resolved against the
            ' current working directory. A failed save shows no message, and the success message
            ' appears only after the save returns.
            CARIKARTARAGW.SaveLayoutToXml("View/Layout/CariKartAra.idll")
            MessageBox.Show("Görünüm Kayıt Edildi!", "Bilgi!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzenleToolStripMenuItem.Click
        ' The menu item shares the edit button's handler, so both behave the same with or without
        ' a selection.
        btnDuzenle.PerformClick()
    End Sub
End Class
