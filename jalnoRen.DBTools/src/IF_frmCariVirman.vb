' Edits a "Cari Virman" voucher, which moves an amount from an outgoing current account (CIKIS) to
' an incoming one (GIRIS), stored in an OLE DB database reached through a UDL file. On load, IND
' "0" starts a new voucher: YENIBELGE fills the lookup lists, today's date, the default currency
' and the next number. Any other IND loads the stored header through ESKIBELGE and then both
' accounts' code and title. Saving writes one header row in TBLCARIVIRMANHAREKET and two rows in
' TBLCARIHAREKETLERI, linked by the header IND stored as BELGEIND, and KAYITEDILDI and KAYITHATASI
' carry the save outcome into FormClosing. Each database step opens and closes the connection in
' its own Try with no transaction, so a failure partway keeps whatever earlier steps already
' wrote.
Imports System.ServiceModel
Imports System.Data.OleDb
Imports Microsoft.Win32
Partial Public Class IF_frmCariVirman
    ''' <summary>
    ''' Holds "EVET" after a successful new save or a delete. FormClosing checks for exactly that
    ''' text to skip its automatic save. Nothing resets it, and the update path of the save never
    ''' sets it.
    ''' </summary>
    Dim KAYITEDILDI As String
    ''' <summary>
    ''' This is True when the last save stopped on an error, so closing keeps the form open.
    ''' </summary>
    Dim KAYITHATASI As Boolean
    ''' <summary>
    ''' Returns a new, unopened connection configured by the UDL file path in OleHelper.UDLFile.
    ''' Every caller opens and closes it itself, so no connection is shared between methods.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection
        Dim Communication As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim CommInsert As New OleDbCommand
        Return Communication
    End Function
    ''' <summary>
    ''' Reads the TBLCARI row whose IND equals CIKIS_CARIIND.Text and copies its code and title into
    ''' the outgoing-account boxes. With no match the boxes keep their previous text. With several
    ''' matches the last row read wins. Errors only show a message, and the form carries on.
    ''' </summary>
    Sub CIKIS_CARIBILGILERI()
        Dim CommCari As OleDbConnection = GetCn()
        Try
            CommCari.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLCARI WHERE IND = ?", CommCari)
            AraSorgu.Parameters.AddWithValue("IND", CIKIS_CARIIND.Text)
            Dim CartReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While CartReader.Read()
                txtCikisCariKodu.Text = CartReader.Item("FIRMAKODU")
                txtCikisCariAdi.Text = CartReader.Item("FIRMAUNVANI")
            End While
            CommCari.Close()
        Catch ex As Exception
            CommCari.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of CIKIS_CARIBILGILERI for the incoming account, keyed by GIRIS_CARIIND.Text.
    ''' </summary>
    Sub GIRIS_CARIBILGILERI()
        Dim CommCari As OleDbConnection = GetCn()
        Try
            CommCari.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLCARI WHERE IND = ?", CommCari)
            AraSorgu.Parameters.AddWithValue("IND", GIRIS_CARIIND.Text)
            Dim CartReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While CartReader.Read()
                txtGirisCariKodu.Text = CartReader.Item("FIRMAKODU")
                txtGirisCariAdi.Text = CartReader.Item("FIRMAUNVANI")
            End While
            CommCari.Close()
        Catch ex As Exception
            CommCari.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs YENIBELGE first so the combo lists are filled and defaults are set, then overwrites
    ''' those defaults with the stored header values. The two account lookups run last because they
    ''' depend on the GIRIS_CARIIND and CIKIS_CARIIND values read here.
    ''' </summary>
    Sub ESKIBELGE()
        Dim CommEski As OleDbConnection = GetCn()
        YENIBELGE()
        Try
            CommEski.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLCARIVIRMANHAREKET WHERE IND = ?", CommEski)
            AraSorgu.Parameters.AddWithValue("IND", IND.Text)
            Dim EskiReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While EskiReader.Read()
                txtBelgeTarihi.Text = EskiReader.Item("BELGETARIHI").ToString()
                txtBelgeSeri.Text = "VRM"
                txtBelgeNo.Text = EskiReader.Item("BELGENO").ToString()
                ' The save stores the series and number joined together, so the prefix is stripped
                ' for display. For example, a stored "VRM15" shows "15", and saving again joins
                ' "VRM" and "15" back into "VRM15".
                txtBelgeNo.Text = txtBelgeNo.Text.Replace("VRM", "")
                txtParaBirimi.Text = EskiReader.Item("PARABIRIMI").ToString()
                ' Convert.ToDecimal throws on a DBNull rate. The Catch below shows the message,
                ' and boxes filled before this line keep their loaded values.
                txtKurORJ.Text = Convert.ToDecimal(EskiReader.Item("BELGEKURU"))
                txtAciklama.Text = EskiReader.Item("ACIKLAMA").ToString()
                txtOK1.Text = EskiReader.Item("OK1").ToString()
                txtOK2.Text = EskiReader.Item("OK2").ToString()
                txtOK3.Text = EskiReader.Item("OK3").ToString()
                txtPersonelAdi.Text = EskiReader.Item("PERSONEL").ToString()
                ' Shows the amount with two decimals in the current culture. The save later parses
                ' this text back with Convert.ToDecimal under the same culture.
                txtNakitTutar.Text = Convert.ToDecimal(EskiReader.Item("TUTAR")).ToString("n2")
                GIRIS_CARIIND.Text = EskiReader.Item("GIRIS_CARIIND").ToString()
                CIKIS_CARIIND.Text = EskiReader.Item("CIKIS_CARIIND").ToString()
            End While
            CommEski.Close()
        Catch ex As Exception
            CommEski.Close()
            MessageBox.Show(ex.Message)
        End Try
        ' Runs even when the header read failed. In that case it uses whatever IND values the
        ' fields already held.
        GIRIS_CARIBILGILERI()
        CIKIS_CARIBILGILERI()
    End Sub
    ''' <summary>
    ''' Appends rows from five lookup tables to the combo lists, then sets date, default currency,
    ''' series and next number. Items are added without clearing, so a second call duplicates every
    ''' entry. Each list has its own Try, so one failing table does not stop the rest.
    ''' </summary>
    Sub YENIBELGE()
        Dim Comm As OleDbConnection = GetCn()
        Try
            Comm.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLDOVIZLER", Comm)
            Dim CartReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While CartReader.Read()
                txtParaBirimi.Properties.Items.Add(CartReader.Item("DOVIZSEMBOLU"))
            End While
            Comm.Close()
        Catch ex As Exception
            Comm.Close()
            MessageBox.Show(ex.Message)
        End Try
        Try
            Comm.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLPERSONEL", Comm)
            Dim CartReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While CartReader.Read()
                txtPersonelAdi.Properties.Items.Add(CartReader.Item("ADSOYAD"))
            End While
            Comm.Close()
        Catch ex As Exception
            Comm.Close()
            MessageBox.Show(ex.Message)
        End Try
        Try
            Comm.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLBELGEOZELKOD1", Comm)
            Dim CartReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While CartReader.Read()
                txtOK1.Properties.Items.Add(CartReader.Item("OZELKOD"))
            End While
            Comm.Close()
        Catch ex As Exception
            Comm.Close()
            MessageBox.Show(ex.Message)
        End Try
        Try
            Comm.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLBELGEOZELKOD2", Comm)
            Dim CartReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While CartReader.Read()
                txtOK2.Properties.Items.Add(CartReader.Item("OZELKOD"))
            End While
            Comm.Close()
        Catch ex As Exception
            Comm.Close()
            MessageBox.Show(ex.Message)
        End Try
        Try
            Comm.Open()
            Dim AraSorgu As New OleDbCommand("SELECT * FROM TBLBELGEOZELKOD3", Comm)
            Dim CartReader As OleDbDataReader = AraSorgu.ExecuteReader()
            While CartReader.Read()
                txtOK3.Properties.Items.Add(CartReader.Item("OZELKOD"))
            End While
            Comm.Close()
        Catch ex As Exception
            Comm.Close()
            MessageBox.Show(ex.Message)
        End Try
        ' Saving parses this dd.MM.yyyy text back with Convert.ToDateTime, so it must stay in a
        ' form the current culture accepts.
        txtBelgeTarihi.Text = DateTime.Now.ToString("dd.MM.yyyy")
        Try
            ' If the ILKDESK or BelgeAyarlari key is missing, OpenSubKey returns Nothing and the
            ' next call throws. The empty Catch then swallows the error, and the currency box
            ' keeps its text. A missing DEFPB value yields Nothing, which leaves the box empty.
            Dim rk As RegistryKey = Registry.CurrentUser.OpenSubKey("ILKDESK")
            Dim ALTrk As RegistryKey = rk.OpenSubKey("BelgeAyarlari")
            txtParaBirimi.Text = ALTrk.GetValue("DEFPB")
        Catch ex As Exception

        End Try
        txtBelgeSeri.Text = "VRM"
        Try
            Comm.Open()
            ' Takes the single row with the highest BELGENO as the column orders it, removes the
            ' series prefix and adds 1 to get the proposed number.
            Dim AraSorgu As New OleDbCommand("SELECT TOP 1 * FROM TBLCARIVIRMANHAREKET ORDER BY BELGENO DESC", Comm)
            Dim Reader As OleDbDataReader = AraSorgu.ExecuteReader()
            While Reader.Read()
                txtBelgeNo.Text = Reader.Item("BELGENO")
                txtBelgeNo.Text = txtBelgeNo.Text.Replace("VRM", "")
                ' String plus Integer converts the text to a number before adding. For example,
                ' "VRM12" becomes "12" and then 13. A remainder that is not numeric throws and
                ' lands in the Catch below.
                txtBelgeNo.Text = txtBelgeNo.Text + 1
            End While
            Comm.Close()
            ' Only applies when no row was read, meaning the table is empty. The number then
            ' becomes the four-digit current year followed by "00000001".
            If txtBelgeNo.Text = "" Then
                txtBelgeNo.Text = DateTime.Now.ToString("yyyy") + "00000001"
            End If
        Catch ex As Exception
            Comm.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub frmYeniCariVirmanBordrosu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' IND "0" marks a voucher not yet stored. Any other value is treated as the key of an
        ' existing header row.
        If IND.Text = "0" Then YENIBELGE() Else ESKIBELGE()
    End Sub
    Private Sub frmYeniCariVirmanBordrosu_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The amount check compares strings, not numbers. An empty box, "0" or "-5" closes without
        ' saving. Text like "0,00" sorts after "0", so it goes on to the save, whose numeric check
        ' rejects it with a warning but does not set KAYITHATASI, and the form then closes with
        ' OK.
        If txtGirisCariAdi.Text = "" Or txtGirisCariKodu.Text = "" Or txtCikisCariAdi.Text = "" Or txtCikisCariKodu.Text = "" Or txtNakitTutar.Text <= "0" Then
            e.Cancel = False
        Else
            If KAYITEDILDI = "EVET" Then
            Else
                ' PerformClick runs the save handler synchronously, so KAYITHATASI below reflects
                ' this attempt. A successful new save calls Me.Close itself after setting
                ' KAYITEDILDI, so the nested close skips saving.
                BelgeKaydetToolStripMenuItem.PerformClick()
                If KAYITHATASI Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            ' The dialog result is OK whenever closing gets past the required-field check. This
            ' includes an edit save, which leaves KAYITEDILDI unset and therefore saves again here
            ' on every close.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            e.Cancel = False
        End If
    End Sub
    ''' <summary>
    ''' These four buttons only clear the typed or selected text. The combo lists loaded by
    ''' YENIBELGE stay intact.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        txtPersonelAdi.Text = ""
    End Sub
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        txtOK1.Text = ""
    End Sub
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        txtOK2.Text = ""
    End Sub
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        txtOK3.Text = ""
    End Sub
    Private Sub BelgeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BelgeToolStripMenuItem1.Click
        ' The Timer disables this item while IND is "0". If it runs anyway, closing goes through
        ' FormClosing, which saves when the required fields are filled.
        If IND.Text = "0" Then
            Me.Close()
        Else
            Dim CevapVer As DialogResult = MessageBox.Show("Belgeyi Silmek İstediğinizden Emin misiniz?", "Belge Sil?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Dim Comm26 As OleDbConnection = GetCn()
            If CevapVer = Windows.Forms.DialogResult.Yes Then
                Try
                    Comm26.Open()
                    ' The voucher row and its movement rows are deleted in separate Try blocks. A
                    ' failure in the first ends the delete before the second.
                    Dim CommInsert As New OleDbCommand("DELETE FROM TBLCARIVIRMANHAREKET WHERE IND = ?", Comm26)
                    CommInsert.Parameters.AddWithValue("IND", IND.Text)
                    CommInsert.ExecuteNonQuery()
                    Comm26.Close()
                Catch ex As Exception
                    Comm26.Close()
                    MessageBox.Show(ex.Message)
                    Exit Sub
                End Try
                Try
                    Comm26.Open()
                    ' Movement rows are found by BELGEIND plus the fixed type text 'Cari Virman',
                    ' the same literal the save writes, so this delete removes both account rows
                    ' of the voucher.
                    Dim CommDeleteHarHareket As New OleDbCommand("DELETE FROM TBLCARIHAREKETLERI WHERE BELGEIND = ? AND BELGETIPI = 'Cari Virman'", Comm26)
                    CommDeleteHarHareket.Parameters.AddWithValue("BELGEIND", IND.Text)
                    CommDeleteHarHareket.ExecuteNonQuery()
                    Comm26.Close()
                Catch ex As Exception
                    Comm26.Close()
                    MessageBox.Show(ex.Message)
                End Try
                ' Set even if deleting the movement rows failed, so the following Close skips the
                ' automatic save for the deleted voucher.
                KAYITEDILDI = "EVET"
                Me.Close()
            ElseIf CevapVer = Windows.Forms.DialogResult.No Then
            End If
        End If
    End Sub
    Private Sub txtCikisCariKodu_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtCikisCariKodu.ButtonClick
        ' Opens the account search modally. Nothing after ShowDialog reads a result in this form.
        Dim CariAra As New IF_frmCariKartAra()
        CariAra.ShowList("Cari Virman Çıkış Carisi", False)
        CariAra.ShowDialog(Me)
    End Sub
    Private Sub txtGirisCariKodu_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtGirisCariKodu.ButtonClick
        Dim CariAra As New IF_frmCariKartAra()
        CariAra.ShowList("Cari Virman Giriş Carisi", False)
        CariAra.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' The new path validates, inserts the header, gets its identity, re-reads it, inserts the
    ''' outgoing then incoming movement rows, marks the voucher saved and closes. The existing path
    ''' validates and updates the header and both movement rows, leaves the form open and leaves
    ''' KAYITEDILDI unchanged. Any failure sets KAYITHATASI so FormClosing cancels.
    ''' </summary>
    Private Sub BelgeKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeKaydetToolStripMenuItem.Click
        Dim Comm26 As OleDbConnection = GetCn()
        KAYITHATASI = False
        Try
            ' If the date, rate or amount text does not convert, the outer Catch at the end ends
            ' the save with a message and nothing is written.
            Dim BELGETARIHI As Date = Convert.ToDateTime(txtBelgeTarihi.Text).ToString()
            Dim BELGEKURU As Decimal = 0
            BELGEKURU = Convert.ToDecimal(txtKurORJ.Text.ToString())
            Dim TUTAR As Decimal = 0
            TUTAR = Convert.ToDecimal(txtNakitTutar.Text).ToString()
            If IND.Text = "0" Then
                ' This numeric check stops zero or negative amounts. The early exit leaves
                ' KAYITHATASI False, so a close that triggered this save still proceeds.
                If txtGirisCariAdi.Text = "" Or txtGirisCariKodu.Text = "" Or txtCikisCariAdi.Text = "" Or txtCikisCariKodu.Text = "" Or TUTAR <= 0 Then
                    MessageBox.Show("Zorunlu Alanları Doldurmadan Belgeyi Kayıt Edemezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Else
                    Dim INDGET As String
                    Try
                        Comm26.Open()
                        ' OLE DB binds the ? markers by position, not by name, so the AddWithValue
                        ' calls must follow the column order. BELGETIPI is fixed in the SQL, and
                        ' CREDATE comes from the server's GETDATE().
                        Dim CommInsert As New OleDbCommand("INSERT INTO TBLCARIVIRMANHAREKET (BELGETIPI,BELGETARIHI,BELGENO,PARABIRIMI,BELGEKURU,ACIKLAMA,OK1,OK2,OK3,PERSONEL,TUTAR,GIRIS_CARIIND,GIRIS_CARIKODU,GIRIS_CARIADI,CIKIS_CARIIND,CIKIS_CARIKODU,CIKIS_CARIADI,CREUSER,CREDATE) VALUES ('Cari Virman',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,GETDATE())", Comm26)
                        CommInsert.Parameters.AddWithValue("BELGETARIHI", BELGETARIHI)
                        CommInsert.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
                        CommInsert.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                        CommInsert.Parameters.AddWithValue("BELGEKURU", BELGEKURU)
                        CommInsert.Parameters.AddWithValue("ACIKLAMA", txtAciklama.Text)
                        CommInsert.Parameters.AddWithValue("OK1", txtOK1.Text)
                        CommInsert.Parameters.AddWithValue("OK2", txtOK2.Text)
                        CommInsert.Parameters.AddWithValue("OK3", txtOK3.Text)
                        CommInsert.Parameters.AddWithValue("PERSONEL", txtPersonelAdi.Text)
                        CommInsert.Parameters.AddWithValue("TUTAR", TUTAR)
                        CommInsert.Parameters.AddWithValue("GIRIS_CARIIND", GIRIS_CARIIND.Text)
                        CommInsert.Parameters.AddWithValue("GIRIS_CARIKODU", txtGirisCariKodu.Text)
                        CommInsert.Parameters.AddWithValue("GIRIS_CARIADI", txtGirisCariAdi.Text)
                        CommInsert.Parameters.AddWithValue("CIKIS_CARIIND", CIKIS_CARIIND.Text)
                        CommInsert.Parameters.AddWithValue("CIKIS_CARIKODU", txtCikisCariKodu.Text)
                        CommInsert.Parameters.AddWithValue("CIKIS_CARIADI", txtCikisCariAdi.Text)
                        ' Concatenating with "" turns a Nothing user name into an empty string.
                        CommInsert.Parameters.AddWithValue("CREUSER", OleHelper.UserName & "")
                        CommInsert.ExecuteNonQuery()
                        ' Runs on the same still-open connection right after the insert, so
                        ' @@IDENTITY returns the identity generated on that connection.
                        ' Convert.ToString turns a DBNull result into an empty string.
                        INDGET = Convert.ToString(New OleDbCommand("SELECT @@IDENTITY", Comm26).ExecuteScalar())
                        Comm26.Close()
                    Catch ex As Exception
                        Comm26.Close()
                        MessageBox.Show(ex.Message)
                        KAYITHATASI = True
                        Exit Sub
                    End Try
                    Try
                        Comm26.Open()
                        ' The new voucher's IND is the identity generated by the insert above on
                        ' its own connection. It is read back before the movement rows are written
                        ' because they store it as BELGEIND.
                        Dim AraSorgu As New OleDbCommand("SELECT TOP 1 * FROM TBLCARIVIRMANHAREKET WHERE IND = ?", Comm26)
                        AraSorgu.Parameters.AddWithValue("IND", If(INDGET, ""))
                        Dim Reader As OleDbDataReader = AraSorgu.ExecuteReader()
                        While Reader.Read()
                            ' Replaces INDGET with IND as the column returns it. If no row
                            ' matches, INDGET keeps the identity text.
                            INDGET = Reader.Item("IND")
                        End While
                        Comm26.Close()
                    Catch ex As Exception
                        Comm26.Close()
                        MessageBox.Show(ex.Message)
                        KAYITHATASI = True
                        Exit Sub
                    End Try
                    Try
                        Comm26.Open()
                        ' The outgoing account is credited, with BORC fixed at '0' and ALACAK set
                        ' to the amount. For an amount of 500, this row gets BORC 0 and ALACAK
                        ' 500, and the incoming row gets BORC 500 and ALACAK 0, so the voucher
                        ' nets to zero.
                        Dim CommHareketCIkisCari As New OleDbCommand("INSERT INTO TBLCARIHAREKETLERI (CARIIND,BELGEIND,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,BORC,ALACAK,KUR) VALUES (?,?,'Cari Virman',?,?,?,?,?,?,?,'0',?,?)", Comm26)
                        CommHareketCIkisCari.Parameters.AddWithValue("CARIIND", CIKIS_CARIIND.Text)
                        ' If the insert returned no identity, INDGET is empty and an empty
                        ' string is stored.
                        CommHareketCIkisCari.Parameters.AddWithValue("BELGEIND", If(INDGET, ""))
                        CommHareketCIkisCari.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
                        CommHareketCIkisCari.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                        CommHareketCIkisCari.Parameters.AddWithValue("OK1", txtOK1.Text)
                        CommHareketCIkisCari.Parameters.AddWithValue("OK2", txtOK2.Text)
                        CommHareketCIkisCari.Parameters.AddWithValue("OK3", txtOK3.Text)
                        CommHareketCIkisCari.Parameters.AddWithValue("ACIKLAMA", txtAciklama.Text)
                        CommHareketCIkisCari.Parameters.AddWithValue("TARIH", BELGETARIHI)
                        CommHareketCIkisCari.Parameters.AddWithValue("ALACAK", TUTAR)
                        CommHareketCIkisCari.Parameters.AddWithValue("KUR", BELGEKURU)
                        CommHareketCIkisCari.ExecuteNonQuery()
                        Comm26.Close()
                    Catch ex As Exception
                        Comm26.Close()
                        MessageBox.Show(ex.Message)
                        KAYITHATASI = True
                        Exit Sub
                    End Try
                    Try
                        Comm26.Open()
                        ' Incoming account row: the amount goes to BORC and ALACAK is fixed at
                        ' '0', mirroring the outgoing row above.
                        Dim CommHareketGirisCari As New OleDbCommand("INSERT INTO TBLCARIHAREKETLERI (CARIIND,BELGEIND,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,BORC,ALACAK,KUR) VALUES (?,?,'Cari Virman',?,?,?,?,?,?,?,?,'0',?)", Comm26)
                        CommHareketGirisCari.Parameters.AddWithValue("CARIIND", GIRIS_CARIIND.Text)
                        CommHareketGirisCari.Parameters.AddWithValue("BELGEIND", If(INDGET, ""))
                        CommHareketGirisCari.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
                        CommHareketGirisCari.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                        CommHareketGirisCari.Parameters.AddWithValue("OK1", txtOK1.Text)
                        CommHareketGirisCari.Parameters.AddWithValue("OK2", txtOK2.Text)
                        CommHareketGirisCari.Parameters.AddWithValue("OK3", txtOK3.Text)
                        CommHareketGirisCari.Parameters.AddWithValue("ACIKLAMA", txtAciklama.Text)
                        CommHareketGirisCari.Parameters.AddWithValue("TARIH", BELGETARIHI)
                        CommHareketGirisCari.Parameters.AddWithValue("BORC", TUTAR)
                        CommHareketGirisCari.Parameters.AddWithValue("KUR", BELGEKURU)
                        CommHareketGirisCari.ExecuteNonQuery()
                        Comm26.Close()
                    Catch ex As Exception
                        Comm26.Close()
                        MessageBox.Show(ex.Message)
                        KAYITHATASI = True
                        Exit Sub
                    End Try
                End If
                ' Reached only after all four writes succeed. Closing re-enters FormClosing, which
                ' sees "EVET" and closes with OK without saving again.
                KAYITEDILDI = "EVET"
                Me.Close()
            Else
                If txtGirisCariAdi.Text = "" Or txtGirisCariKodu.Text = "" Or txtCikisCariAdi.Text = "" Or txtCikisCariKodu.Text = "" Or TUTAR <= 0 Then
                    MessageBox.Show("Zorunlu Alanları Doldurmadan Belgeyi Kayıt Edemezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    Try
                        Comm26.Open()
                        ' The header update leaves the stored account IND, code and name columns
                        ' untouched. The parameter named KUR fills the BELGEKURU marker because
                        ' only position counts.
                        Dim CommCariHar As New OleDbCommand("UPDATE TBLCARIVIRMANHAREKET SET BELGETARIHI = ?,BELGENO = ?,PARABIRIMI = ?,BELGEKURU = ?,ACIKLAMA = ?,OK1 = ?,OK2 = ?,OK3 = ?,PERSONEL = ?,TUTAR = ?,EDTUSER = ?,EDTDATE = GETDATE() WHERE IND = ?", Comm26)
                        CommCariHar.Parameters.AddWithValue("BELGETARIHI", BELGETARIHI)
                        CommCariHar.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
                        CommCariHar.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                        CommCariHar.Parameters.AddWithValue("KUR", BELGEKURU)
                        CommCariHar.Parameters.AddWithValue("ACIKLAMA", txtAciklama.Text)
                        CommCariHar.Parameters.AddWithValue("OK1", txtOK1.Text)
                        CommCariHar.Parameters.AddWithValue("OK2", txtOK2.Text)
                        CommCariHar.Parameters.AddWithValue("OK3", txtOK3.Text)
                        CommCariHar.Parameters.AddWithValue("PERSONEL", txtPersonelAdi.Text)
                        CommCariHar.Parameters.AddWithValue("TUTAR", TUTAR)
                        CommCariHar.Parameters.AddWithValue("EDTUSER", OleHelper.UserName & "")
                        CommCariHar.Parameters.AddWithValue("IND", IND.Text)
                        CommCariHar.ExecuteNonQuery()
                        Comm26.Close()
                    Catch ex As Exception
                        Comm26.Close()
                        MessageBox.Show(ex.Message)
                        KAYITHATASI = True
                        Exit Sub
                    End Try
                    Try
                        Comm26.Open()
                        ' Rows are matched by the outgoing account's CARIIND together with
                        ' BELGEIND. When no row matches, nothing changes and no error is raised.
                        Dim CommHareketCikisCariUP As New OleDbCommand("UPDATE TBLCARIHAREKETLERI SET BELGENO = ?,PARABIRIMI = ?,TARIH = ?,KUR = ?,ACIKLAMA = ?,OK1 = ?,OK2 = ?,OK3 = ?,ALACAK = ? WHERE CARIIND = ? AND BELGETIPI = 'Cari Virman' AND BELGEIND = ?", Comm26)
                        CommHareketCikisCariUP.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
                        CommHareketCikisCariUP.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                        CommHareketCikisCariUP.Parameters.AddWithValue("BELGETARIHI", BELGETARIHI)
                        CommHareketCikisCariUP.Parameters.AddWithValue("KUR", BELGEKURU)
                        CommHareketCikisCariUP.Parameters.AddWithValue("ACIKLAMA", txtAciklama.Text)
                        CommHareketCikisCariUP.Parameters.AddWithValue("OK1", txtOK1.Text)
                        CommHareketCikisCariUP.Parameters.AddWithValue("OK2", txtOK2.Text)
                        CommHareketCikisCariUP.Parameters.AddWithValue("OK3", txtOK3.Text)
                        CommHareketCikisCariUP.Parameters.AddWithValue("ALACAK", TUTAR)
                        CommHareketCikisCariUP.Parameters.AddWithValue("CARIIND", CIKIS_CARIIND.Text)
                        CommHareketCikisCariUP.Parameters.AddWithValue("BELGEIND", IND.Text)
                        CommHareketCikisCariUP.ExecuteNonQuery()
                        Comm26.Close()
                    Catch ex As Exception
                        Comm26.Close()
                        MessageBox.Show(ex.Message)
                        KAYITHATASI = True
                        Exit Sub
                    End Try
                    Try
                        Comm26.Open()
                        ' Same positional binding as above. Here the amount goes to BORC of the
                        ' incoming account's row.
                        Dim CommHareketGirisCariUP As New OleDbCommand("UPDATE TBLCARIHAREKETLERI SET BELGENO = ?,PARABIRIMI = ?,TARIH = ?,KUR = ?,ACIKLAMA = ?,OK1 = ?,OK2 = ?,OK3 = ?,BORC = ? WHERE CARIIND = ? AND BELGETIPI = 'Cari Virman' AND BELGEIND = ?", Comm26)
                        CommHareketGirisCariUP.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
                        CommHareketGirisCariUP.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                        CommHareketGirisCariUP.Parameters.AddWithValue("BELGETARIHI", BELGETARIHI)
                        CommHareketGirisCariUP.Parameters.AddWithValue("KUR", BELGEKURU)
                        CommHareketGirisCariUP.Parameters.AddWithValue("ACIKLAMA", txtAciklama.Text)
                        CommHareketGirisCariUP.Parameters.AddWithValue("OK1", txtOK1.Text)
                        CommHareketGirisCariUP.Parameters.AddWithValue("OK2", txtOK2.Text)
                        CommHareketGirisCariUP.Parameters.AddWithValue("OK3", txtOK3.Text)
                        CommHareketGirisCariUP.Parameters.AddWithValue("BORC", TUTAR)
                        CommHareketGirisCariUP.Parameters.AddWithValue("CARIIND", GIRIS_CARIIND.Text)
                        CommHareketGirisCariUP.Parameters.AddWithValue("BELGEIND", IND.Text)
                        CommHareketGirisCariUP.ExecuteNonQuery()
                        Comm26.Close()
                    Catch ex As Exception
                        Comm26.Close()
                        MessageBox.Show(ex.Message)
                        KAYITHATASI = True
                        Exit Sub
                    End Try
                End If
            End If
        Catch ex As Exception
            ' Catches conversion failures of the date, rate or amount and any error outside the
            ' inner Try blocks. Setting the flag keeps FormClosing from closing after an automatic
            ' save.
            KAYITHATASI = True
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs on every tick, so the delete item and both group controls follow IND.Text: editable
        ' groups and no delete for a new voucher, the reverse for a stored one.
        If IND.Text = "0" Then
            BelgeToolStripMenuItem1.Enabled = False
            GroupControl2.Enabled = True
            GroupControl3.Enabled = True
        Else
            BelgeToolStripMenuItem1.Enabled = True
            GroupControl2.Enabled = False
            GroupControl3.Enabled = False
        End If
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Both buttons close through FormClosing, which may run the save first when the required
        ' fields are filled.
        Me.Close()
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Close()
    End Sub
End Class
