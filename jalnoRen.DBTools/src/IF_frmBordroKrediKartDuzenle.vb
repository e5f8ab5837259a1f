' Edits one credit-card line of a current-account slip in one of two modes, chosen by the text of
' NERDENGELDI: "Cari Giriş Bordrosu" or "Cari Çıkış Bordrosu". With any other text, the bank list
' is not filled, and saving and bank selection do nothing. BILGILERIGETIR fills the bank list for
' the mode, then loads the TBLKREDIKARTIHAREKETLERI row whose SATIRIND equals IND.Text, so
' NERDENGELDI and IND must hold their values before it is called. In the exit mode, choosing a
' bank reloads that bank's card names. Saving first updates the TBLBORDROHAREKET row whose IND is
' IND.Text, then the card row with the same SATIRIND. Every query opens and closes the one shared
' connection.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class IF_frmBordroKrediKartDuzenle
    ''' <summary>
    ''' One connection, built from the UDL file that OleHelper.UDLFile names, is shared by every
    ''' method. Each query opens it and closes it again, so a method that finds it still open would
    ''' fail on Open; that is why callers close it first inside an empty Try.
    ''' </summary>
    Dim cn As OleDbConnection = New OleDbConnection("File Name = " & OleHelper.UDLFile) : Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader : Dim com As OleDbCommand

    ''' <summary>
    ''' This value is written to the slip row's CARIIND column on save. It stays "0" unless the
    ''' form's user assigns it before saving.
    ''' </summary>
    Public CARIIND As String = "0"
    ''' <summary>
    ''' This value is written to the slip row's BELGEIND column on save, with the same "0" default
    ''' as CARIIND.
    ''' </summary>
    Public BORDROIND As String = "0"

    Public Sub BILGILERIGETIR()
        ' Closing first lets cn.Open below succeed even if an earlier query left the connection
        ' open. The empty Catch ignores a close on an already closed connection.
        Try : cn.Close() : Catch ex As Exception : End Try
        '------------------------------
        txtKKIslemTarihi.Text = Date.Now.ToString("dd.MM.yyyy")
        '------------------------------baslangic
        If NERDENGELDI.Text = "Cari Giriş Bordrosu" Then
            ' Entry mode lists bank names from TBLBANKAKODLARI. Clearing first keeps a repeated
            ' call from listing every name twice.
            Try
                txtKKBankaAdi.Properties.Items.Clear()
                ' All Try blocks here close the connection in their Catch, so a failed read leaves
                ' the list empty or partly filled and still lets the row load below run.
                cn.Open() : Dim ara As New OleDb.OleDbCommand("SELECT * FROM TBLBANKAKODLARI", cn) : Dim oku As OleDbDataReader = ara.ExecuteReader
                While oku.Read
                    txtKKBankaAdi.Properties.Items.Add(oku("BANKAADI"))
                End While : cn.Close()
            Catch ex As Exception : cn.Close() : End Try
        ElseIf NERDENGELDI.Text = "Cari Çıkış Bordrosu" Then
            ' Exit mode lists bank names from TBLBANKA instead. That table is also where
            ' txtKKBankaAdi_SelectedIndexChanged looks up the bank's IND to find its cards.
            Try
                txtKKBankaAdi.Properties.Items.Clear()
                cn.Open() : Dim ara As New OleDb.OleDbCommand("SELECT * FROM TBLBANKA", cn) : Dim oku As OleDbDataReader = ara.ExecuteReader
                While oku.Read
                    txtKKBankaAdi.Properties.Items.Add(oku("BANKAADI"))
                End While : cn.Close()
            Catch ex As Exception : cn.Close() : End Try
        Else
        End If
        '------------------------------bitis
        Try : cn.Open() : Dim ara2 As New OleDb.OleDbCommand("SELECT * FROM TBLKREDIKARTIHAREKETLERI WHERE SATIRIND = ?", cn) : ara2.Parameters.AddWithValue("SATIRIND", IND.Text) : Dim oku2 As OleDbDataReader = ara2.ExecuteReader
            ' Each matching row overwrites the fields, so with duplicate SATIRIND values the last
            ' row read wins. With no match, the fields keep what they had, and the date keeps
            ' today's value set above.
            While oku2.Read
                '------------------------------
                txtKKKartAdi.Text = oku2("KARTADI") : txtKKKartNo.Text = oku2("KARTNO") : txtKKBelgeNo.Text = oku2("ONAYKODU")
                ' A null or unreadable ISLEMTARIHI is swallowed here, leaving today's date in the
                ' field.
                Try : txtKKIslemTarihi.Text = Convert.ToDateTime(oku2("ISLEMTARIHI")).ToString("dd.MM.yyyy") : Catch ex As Exception : End Try
                txtSKTAY.Text = oku2("SKTAY") : txtSKTYIL.Text = oku2("SKTYIL")
                ' A stored installment count of 1 is shown as "Tek Çekim", the same text the save
                ' code turns back into 1. Any other count is shown as its decimal text, for
                ' example 3 shows as "3".
                If oku2("TAKSIT") = "1" Then
                    txtKKTaksit.Text = "Tek Çekim"
                Else
                    txtKKTaksit.Text = Convert.ToDecimal(oku2("TAKSIT")).ToString
                End If
                ' The amount is shown in the current culture's number format, which the save code
                ' parses back with Convert.ToDecimal.
                txtKKTutar.Text = Convert.ToDecimal(oku2("TUTAR")).ToString
                '------------------------------
                txtKKBankaAdi.Text = oku2("BANKAADI")
                '------------------------------
            End While : cn.Close()
        Catch ex As Exception : cn.Close() : End Try
    End Sub

    ''' <summary>
    ''' Nothing is loaded on Load; the fields are filled only when BILGILERIGETIR is called.
    ''' </summary>
    Private Sub frmBordroKrediKartDuzenle_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
    ''' <summary>
    ''' Closes without writing anything.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close() : End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Both branches run the same validation and the same two updates. They differ only in the
        ' mode text that selects them.
        If NERDENGELDI.Text = "Cari Giriş Bordrosu" Then
            Try
                Dim tutar As Decimal = Decimal.Zero
                tutar = Convert.ToDecimal(txtKKTutar.Text.ToString)
                ' A non-numeric amount or unparseable date throws here, and the outer Catch shows
                ' its message while the dialog stays open.
                Dim bordrotarih As Date = Convert.ToDateTime(txtKKIslemTarihi.Text).ToString
                '------------------------------
                If tutar = Decimal.Zero Or txtKKBankaAdi.Text = "" Or txtKKKartAdi.Text = "" Or txtKKTaksit.Text = "" Then
                    MessageBox.Show("Zorunlu Alanlar veya Tutar Değeri Boş veya '0' Olamaz!", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' The amount is reset to "0,00" and focused even when the missing value was
                    ' the bank, card name or installment field.
                    txtKKTutar.Text = "0,00" : txtKKTutar.Focus() : Exit Sub
                End If
                '------------------------------
                Dim SORGU As String = ""
                Try
                    ' OleDb binds "?" markers by position, not by name, so the AddWithValue calls
                    ' below must stay in the same order as the columns in this statement.
                    SORGU = "UPDATE TBLBORDROHAREKET SET CARIIND = ?,BELGEIND = ?,VADE = ?,ORJVADE = ?,TUTAR = ?, " &
                             "ACIKLAMA = ? WHERE IND = ?"
                    '------------------------------
                    Dim cmd As New OleDbCommand(SORGU, cn)
                    '------------------------------
                    cmd.Parameters.AddWithValue("CARIIND", If(CARIIND, ""))
                    ' If(...) sends an empty string when the field was set to Nothing, as for
                    ' CARIIND above.
                    cmd.Parameters.AddWithValue("BELGEIND", If(BORDROIND, ""))
                    ' Both due date columns get the transaction date typed on the form.
                    cmd.Parameters.AddWithValue("VADE", bordrotarih)
                    cmd.Parameters.AddWithValue("ORJVADE", bordrotarih)
                    cmd.Parameters.AddWithValue("TUTAR", tutar)
                    ' The description joins the fields with slashes, for example
                    ' "BANK/CARD/1111/777/Taksit:Tek Çekim".
                    cmd.Parameters.AddWithValue("ACIKLAMA", txtKKBankaAdi.Text & "/" & txtKKKartAdi.Text & "/" & txtKKKartNo.Text & "/" & txtKKBelgeNo.Text & "/Taksit:" & txtKKTaksit.Text)
                    ' The slip row's IND and the card row's SATIRIND share this same IND.Text
                    ' value, which ties the two updates together.
                    cmd.Parameters.AddWithValue("IND", IND.Text)
                    '------------------------------
                    cn.Open()
                    '------------------------------
                    cmd.CommandText = SORGU
                    ' Each update opens and closes the shared connection on its own, with no
                    ' transaction; if this one fails, its message is shown and the click ends
                    ' without the card update below.
                    cmd.ExecuteNonQuery()
                    '------------------------------
                    cn.Close()
                Catch ex As Exception : MessageBox.Show(ex.Message) : cn.Close() : Exit Sub : End Try
                '------------------------------
                Dim TAKSIT As Decimal = Decimal.Zero : Dim TAKSITTUTARI As Decimal = Decimal.Zero
                ' "Tek Çekim" counts as one installment. Otherwise the typed text is parsed, so
                ' "3" gives 3, and non-numeric text throws to the outer Catch after the slip row
                ' has already been updated.
                If txtKKTaksit.Text = "Tek Çekim" Then : TAKSIT = "1" : Else : TAKSIT = Convert.ToDecimal(txtKKTaksit.Text).ToString : End If
                ' The per-installment amount is the total divided by the count. For example, 1200
                ' over 3 gives 400, and "Tek Çekim" gives 1200.
                TAKSITTUTARI = tutar / TAKSIT
                '------------------------------
                Try
                    ' As with the slip update, parameter order must match the "?" order here,
                    ' ending with SATIRIND for the WHERE clause.
                    SORGU = "UPDATE TBLKREDIKARTIHAREKETLERI SET KARTADI = ?,KARTNO = ?,ISLEMTARIHI = ?,ONAYKODU = ?,TUTAR = ?,TAKSIT = ?,SKTAY = ?,SKTYIL = ?,TAKSITTUTARI = ? WHERE SATIRIND = ?"
                    '------------------------------
                    Dim cmd2 As New OleDbCommand(SORGU, cn)
                    '------------------------------
                    cmd2.Parameters.AddWithValue("KARTADI", txtKKKartAdi.Text)
                    cmd2.Parameters.AddWithValue("KARTNO", txtKKKartNo.Text)
                    cmd2.Parameters.AddWithValue("ISLEMTARIHI", bordrotarih)
                    cmd2.Parameters.AddWithValue("ONAYKODU", txtKKBelgeNo.Text)
                    cmd2.Parameters.AddWithValue("TUTAR", tutar)
                    cmd2.Parameters.AddWithValue("TAKSIT", TAKSIT)
                    cmd2.Parameters.AddWithValue("SKTAY", txtSKTAY.Text)
                    cmd2.Parameters.AddWithValue("SKTYIL", txtSKTYIL.Text)
                    cmd2.Parameters.AddWithValue("TAKSITTUTARI", TAKSITTUTARI)
                    cmd2.Parameters.AddWithValue("SATIRIND", IND.Text)
                    '------------------------------
                    cn.Open()
                    '------------------------------
                    cmd2.CommandText = SORGU
                    ' A failure here shows its message, but Me.Close below still runs, so the form
                    ' closes with only the slip row changed.
                    cmd2.ExecuteNonQuery()
                    '------------------------------
                    cn.Close()
                Catch ex As Exception : MessageBox.Show(ex.Message) : cn.Close() : End Try
                '------------------------------
                Me.Close()
                '------------------------------
            Catch ex2 As Exception : MessageBox.Show(ex2.Message) : End Try
        ElseIf NERDENGELDI.Text = "Cari Çıkış Bordrosu" Then
            ' Same steps as the entry branch, including the positional parameter order of both
            ' statements.
            Try
                Dim tutar As Decimal = Decimal.Zero
                tutar = Convert.ToDecimal(txtKKTutar.Text.ToString)
                Dim bordrotarih As Date = Convert.ToDateTime(txtKKIslemTarihi.Text).ToString
                '------------------------------
                If tutar = Decimal.Zero Or txtKKBankaAdi.Text = "" Or txtKKKartAdi.Text = "" Or txtKKTaksit.Text = "" Then
                    MessageBox.Show("Zorunlu Alanlar veya Tutar Değeri Boş veya '0' Olamaz!", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtKKTutar.Text = "0,00" : txtKKTutar.Focus() : Exit Sub
                End If
                '------------------------------
                Dim SORGU As String = ""
                Try
                    SORGU = "UPDATE TBLBORDROHAREKET SET CARIIND = ?,BELGEIND = ?,VADE = ?,ORJVADE = ?,TUTAR = ?, " &
                             "ACIKLAMA = ? WHERE IND = ?"
                    '------------------------------
                    Dim cmd As New OleDbCommand(SORGU, cn)
                    '------------------------------
                    cmd.Parameters.AddWithValue("CARIIND", If(CARIIND, ""))
                    cmd.Parameters.AddWithValue("BELGEIND", If(BORDROIND, ""))
                    cmd.Parameters.AddWithValue("VADE", bordrotarih)
                    cmd.Parameters.AddWithValue("ORJVADE", bordrotarih)
                    cmd.Parameters.AddWithValue("TUTAR", tutar)
                    cmd.Parameters.AddWithValue("ACIKLAMA", txtKKBankaAdi.Text & "/" & txtKKKartAdi.Text & "/" & txtKKKartNo.Text & "/" & txtKKBelgeNo.Text & "/Taksit:" & txtKKTaksit.Text)
                    cmd.Parameters.AddWithValue("IND", IND.Text)
                    '------------------------------
                    cn.Open()
                    '------------------------------
                    cmd.CommandText = SORGU
                    cmd.ExecuteNonQuery()
                    '------------------------------
                    cn.Close()
                Catch ex As Exception : MessageBox.Show(ex.Message) : cn.Close() : Exit Sub : End Try
                '------------------------------
                Dim TAKSIT As Decimal = Decimal.Zero : Dim TAKSITTUTARI As Decimal = Decimal.Zero
                If txtKKTaksit.Text = "Tek Çekim" Then : TAKSIT = "1" : Else : TAKSIT = Convert.ToDecimal(txtKKTaksit.Text).ToString : End If
                TAKSITTUTARI = tutar / TAKSIT
                '------------------------------
                Try
                    SORGU = "UPDATE TBLKREDIKARTIHAREKETLERI SET KARTADI = ?,KARTNO = ?,ISLEMTARIHI = ?,ONAYKODU = ?,TUTAR = ?,TAKSIT = ?,SKTAY = ?,SKTYIL = ?,TAKSITTUTARI = ? WHERE SATIRIND = ?"
                    '------------------------------
                    Dim cmd2 As New OleDbCommand(SORGU, cn)
                    '------------------------------
                    cmd2.Parameters.AddWithValue("KARTADI", txtKKKartAdi.Text)
                    cmd2.Parameters.AddWithValue("KARTNO", txtKKKartNo.Text)
                    cmd2.Parameters.AddWithValue("ISLEMTARIHI", bordrotarih)
                    cmd2.Parameters.AddWithValue("ONAYKODU", txtKKBelgeNo.Text)
                    cmd2.Parameters.AddWithValue("TUTAR", tutar)
                    cmd2.Parameters.AddWithValue("TAKSIT", TAKSIT)
                    cmd2.Parameters.AddWithValue("SKTAY", txtSKTAY.Text)
                    cmd2.Parameters.AddWithValue("SKTYIL", txtSKTYIL.Text)
                    cmd2.Parameters.AddWithValue("TAKSITTUTARI", TAKSITTUTARI)
                    cmd2.Parameters.AddWithValue("SATIRIND", IND.Text)
                    '------------------------------
                    cn.Open()
                    '------------------------------
                    cmd2.CommandText = SORGU
                    cmd2.ExecuteNonQuery()
                    '------------------------------
                    cn.Close()
                Catch ex As Exception : MessageBox.Show(ex.Message) : cn.Close() : End Try
                '------------------------------
                Me.Close()
                '------------------------------
            Catch ex2 As Exception : MessageBox.Show(ex2.Message) : End Try
        Else
        End If
    End Sub

    ''' <summary>
    ''' In entry mode, the card name editor is switched to a standard editable text style, so a name
    ''' can be typed. In exit mode, the card list is rebuilt from the chosen bank's cards.
    ''' </summary>
    Private Sub txtKKBankaAdi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtKKBankaAdi.SelectedIndexChanged
        If NERDENGELDI.Text = "Cari Giriş Bordrosu" Then
            txtKKKartAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
            '------------------------------
        ElseIf NERDENGELDI.Text = "Cari Çıkış Bordrosu" Then
            '------------------------------
            Try : cn.Close() : Catch ex As Exception : End Try
            '------------------------------
            Dim BANKAIND As String
            ' The bank's IND is found by its name in TBLBANKA. With several rows of the same name,
            ' the last one read wins.
            Try : cn.Open() : Dim ara As New OleDb.OleDbCommand("SELECT * FROM TBLBANKA WHERE BANKAADI = ?", cn) : ara.Parameters.AddWithValue("BANKAADI", txtKKBankaAdi.Text) : Dim oku As OleDbDataReader = ara.ExecuteReader
                While oku.Read
                    BANKAIND = oku("IND")
                End While : cn.Close()
            Catch ex As Exception : cn.Close() : End Try
            '------------------------------
            Try
                txtKKKartAdi.Properties.Items.Clear()
                ' If no bank matched, BANKAIND is Nothing and an empty string is sent, which
                ' matches only cards whose BANKAIND equals "".
                cn.Open() : Dim ara As New OleDb.OleDbCommand("SELECT * FROM TBLBANKAKART WHERE BANKAIND = ?", cn) : ara.Parameters.AddWithValue("BANKAIND", If(BANKAIND, "")) : Dim oku As OleDbDataReader = ara.ExecuteReader
                While oku.Read
                    ' The card list is cleared above before filling, so it holds only the selected
                    ' bank's card names.
                    txtKKKartAdi.Properties.Items.Add(oku("KARTADI"))
                End While : cn.Close()
            Catch ex As Exception : cn.Close() : End Try
        Else
        End If
    End Sub
End Class
