' Loads a saved document into this form and keeps its lines in step with the database while they
' are edited. ESKIBELGE fills the lookup combo boxes from reference tables, reads the header row
' whose IND matches the IND box, then reads the account by the CARIIND that header supplied,
' recalculates and may lock editing. A grid cell edit recomputes the due date, guards against a
' zero amount, writes the line to TBLBORDROHAREKET and mirrors it into the cash, bank, cheque or
' note table chosen by ISLEMTIPI, then calls BELGEBASLIKGUNCELLE. Each database step opens and
' closes the single connection from GetCn before the next step opens it again.
Imports jalnoRen.DBTools.OleHelper


Partial Public Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order matters here: the header query sets CARIIND.Text, which the TBLCARI query further down
    ''' reads, and HESAPLA runs only after both have filled the form.
    ''' </summary>
    Public Sub ESKIBELGE()
        ' One connection serves every block below; each Try closes it on success and in its Catch,
        ' so the next Open does not find it already open.
        Dim CN As OleDb.OleDbConnection = GetCn()
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLDOVIZLER", CN)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            ' Symbols are appended to whatever the list already holds; nothing in this method
            ' clears the lookup lists first.
            While dr.Read
                txtParaBirimi.Properties.Items.Add(dr("DOVIZSEMBOLU"))
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLSUBELER", CN)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                txtSube.Properties.Items.Add(dr("SUBE"))
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLPERSONEL", CN)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                txtPersonelAdi.Properties.Items.Add(dr("ADSOYAD"))
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        ' The three TBLBELGEOZELKOD tables feed txtOK1, txtOK2 and txtOK3 in turn, each from its
        ' OZELKOD column.
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD1", CN)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                txtOK1.Properties.Items.Add(dr("OZELKOD"))
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD2", CN)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                txtOK2.Properties.Items.Add(dr("OZELKOD"))
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD3", CN)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                txtOK3.Properties.Items.Add(dr("OZELKOD"))
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        Try
            CN.Open()
            ' OleDb binds "?" placeholders by position, so the name given to AddWithValue is only
            ' a label.
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLBORDROBASLIK WHERE IND = ?", CN)
            CMD.Parameters.AddWithValue("IND", IND.Text)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                ' The loop body runs once per matching row; if several headers shared this IND,
                ' the last row's values would remain. A null in any column other than ALTBELGEIND
                ' throws here, jumps to the outer Catch and leaves the later fields unchanged.
                CARIIND.Text = dr("CARIIND")

                BELGEKALEMLERIYENILE()
                txtEvrakTipi.Text = dr("EVRAKTIPI")
                txtBelgeTarihi.Text = dr("BELGETARIHI")
                txtBelgeSeri.Text = dr("BELGESERI")
                txtBelgeNo.Text = dr("BELGESERINO")
                txtParaBirimi.Text = dr("PARABIRIMI")
                ' These two values are provisional: the TBLCARI query below overwrites them when
                ' it finds the account.
                txtCariKodu.Text = dr("CARIKODU")
                txtCariAdi.Text = dr("CARIADI")
                txtSube.Text = dr("SUBE")
                txtKasa.Text = dr("KASA")
                txtPersonelAdi.Text = dr("PERSONEL")
                txtOK1.Text = dr("OK1")
                txtOK2.Text = dr("OK2")
                txtOK3.Text = dr("OK3")
                txtKurORJ.Text = dr("BELGEKURU")
                TXT_ALTACIKLAMA.Text = dr("ACIKLAMA")
                txtAnaToplam.Text = dr("GENELTOPLAM")
                ' ALTBELGEIND gets its own Try, so a null or absent value falls back to "0", which
                ' the check at the end of this method treats as leaving the form editable.
                Try
                    KAPATILANFATURAIND.Text = dr("ALTBELGEIND")
                Catch EX As Exception
                    KAPATILANFATURAIND.Text = "0"
                End Try

            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        Try
            CN.Open()
            ' If no header row was found, CARIIND still holds whatever text it had before, and
            ' that value is looked up instead.
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLCARI WHERE IND = ?", CN)
            CMD.Parameters.AddWithValue("IND", CARIIND.Text)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                txtCariKodu.Text = dr("FIRMAKODU")
                txtCariAdi.Text = dr("FIRMAUNVANI")
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        HESAPLA()

        ' Both "0" and "" leave the form editable. Any other value, for instance an ID read from
        ' ALTBELGEIND, disables the three group boxes, the grid and the row menu items.
        If KAPATILANFATURAIND.Text = "0" Then

        Else
            If KAPATILANFATURAIND.Text = "" Then

            Else
                GroupControl1.Enabled = False
                GroupControl2.Enabled = False
                GroupControl3.Enabled = False
                FATURAGRIDCONTROL.Enabled = False
                YeniSatırEkleToolStripMenuItem.Enabled = False
                SatırDüzenleToolStripMenuItem.Enabled = False
                SeçiliSatırlarıSilToolStripMenuItem.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Looks up the branch IND by name; if no row matches, SUBEIND stays "0" and the cash box query
    ''' runs with that. If several rows match, the last one wins.
    ''' </summary>
    Private Sub txtSube_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtSube.SelectedIndexChanged
        Dim CN As OleDb.OleDbConnection = GetCn()
        Dim SUBEIND As String = "0"
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLSUBELER WHERE SUBE = ?", CN)
            CMD.Parameters.AddWithValue("SUBE", txtSube.Text)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                SUBEIND = dr("IND")
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        ' Both the text and the list are cleared so that boxes of the previously chosen branch do
        ' not remain selectable.
        txtKasa.Text = ""
        txtKasa.Properties.Items.Clear()
        Try
            CN.Open()
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLKASALAR WHERE SUBEIND = ?", CN)
            CMD.Parameters.AddWithValue("SUBEIND", SUBEIND)
            Dim dr As OleDb.OleDbDataReader = CMD.ExecuteReader
            While dr.Read
                txtKasa.Properties.Items.Add(dr("KASA"))
            End While
            CN.Close()
        Catch EX As Exception
            CN.Close()
            MessageBox.Show(EX.Message)
        End Try
        Try
            ' Reads the default box from HKEY_CURRENT_USER\ILKDESK\BelgeAyarlari, value DEFKASA.
            ' If either key is missing, OpenSubKey returns Nothing, the chained call throws and
            ' the empty Catch leaves the box text blank. An empty stored value selects the first
            ' item instead; with an empty list that assignment throws and is also swallowed.
            txtKasa.Text = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("DEFKASA")
            If txtKasa.Text = "" Then
                txtKasa.SelectedIndex = "0"
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Opens the grid's column customization window and keeps it above the form.
    ''' </summary>
    Private Sub BelgeKalemleriDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeKalemleriDüzenleToolStripMenuItem.Click
        FATURAGRIDVIEW.ShowCustomization()
        FATURAGRIDVIEW.CustomizationForm.TopMost = True
        FATURAGRIDVIEW.CustomizationForm.Text = "Görünümü Düzenle"
    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        Try
            ' The path is relative, so it resolves against the process's current directory; a
            ' missing folder throws and the error message is shown.
            FATURAGRIDVIEW.SaveLayoutToXml("View/Layout/CariGirisBordrosu.idll")
            MessageBox.Show("Görünüm Kayıt Edildi!", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub
        Catch EX As Exception
            MessageBox.Show("Görünüm Kayıt Edilemedi!" & vbNewLine & vbNewLine & EX.Message.ToString, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub btnKAPAT_Click(sender As Object, e As EventArgs) Handles btnKAPAT.Click
        Close()
    End Sub

    ''' <summary>
    ''' Each of these four buttons empties one optional field; the lookup list behind it stays
    ''' filled.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        txtPersonelAdi.Text = ""
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        txtOK1.Text = ""
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        txtOK2.Text = ""
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        txtOK3.Text = ""
    End Sub

    ''' <summary>
    ''' Runs in four stages on every cell edit: due date recomputation, zero-amount guard, saving
    ''' the focused line with its mirrored movement, and the header refresh at the end.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles FATURAGRIDVIEW.CellValueChanged
        Dim CN As OleDb.OleDbConnection = GetCn()
        Dim SORGU As String
        Try
            Dim STRGUN As Decimal
            Dim STRORJVADE As Date
            STRGUN = 0
            ' Editing VADE itself skips recomputation, so a hand-set due date is kept. Any other
            ' edit sets VADE to ORJVADE plus GUN days: GUN 30 gives a date thirty days after
            ' ORJVADE, and GUN -5 gives one five days before it.
            If e.Column.Name = "colVADE" Then

            Else
                ' An empty or non-numeric GUN makes Parse throw, so the whole recomputation is
                ' skipped through the Catch.
                STRGUN = Decimal.Parse(FATURAGRIDVIEW.GetFocusedRowCellValue("GUN").ToString())
                If FATURAGRIDVIEW.GetFocusedRowCellValue("GUN").ToString() = "" Then
                Else
                    STRORJVADE = Date.Parse(FATURAGRIDVIEW.GetFocusedRowCellValue("ORJVADE").ToString())
                End If


                Dim hesaplaVade As DateTime = STRORJVADE.AddDays(Convert.ToDouble(STRGUN))
                FATURAGRIDVIEW.SetFocusedRowCellValue("VADE", hesaplaVade)
                HESAPLA()
                ' Exit Try leaves this block after the first HESAPLA; the amount guard and a
                ' second HESAPLA still follow.
                Exit Try
            End If

        Catch ex As Exception
            ' A failure here is silent; only the connection is closed.
            CN.Close()

        End Try

        Try
            Dim STRTUTAR As Decimal
            Dim DTUTAR As Decimal
            ' An empty TUTAR fails the implicit conversion to Decimal, which skips the whole zero
            ' check.
            STRTUTAR = FATURAGRIDVIEW.GetFocusedRowCellValue("TUTAR").ToString
            DTUTAR = 1
            ' The zero-amount check runs for every edit, TUTAR's own included. A zero puts back the
            ' amount stored for the line, unless that is zero too.
            DTUTAR = Decimal.Parse(FATURAGRIDVIEW.GetFocusedRowCellValue("TUTAR").ToString())
            ' VB compares the string to 0 numerically, so "0" and "0.00" both match. If the stored
            ' amount is 150, the cell goes back to 150. If the line has no stored row,
            ' ExecuteScalar returns Nothing, which converts to 0 and leaves the zero in place. The
            ' warning is shown in both cases.
            If FATURAGRIDVIEW.GetFocusedRowCellValue("TUTAR").ToString() = 0 Then
                Dim cmdTutar As New OleDb.OleDbCommand("SELECT TUTAR FROM TBLBORDROHAREKET WHERE IND = ?", CN)
                cmdTutar.Parameters.AddWithValue("IND", FATURAGRIDVIEW.GetFocusedRowCellValue("IND").ToString())
                CN.Open()
                STRTUTAR = cmdTutar.ExecuteScalar()
                CN.Close()
                If STRTUTAR <> 0 Then FATURAGRIDVIEW.SetFocusedRowCellValue("TUTAR", STRTUTAR)
                MessageBox.Show("Tutar Alanına '0' Değeri Giremezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else

            End If
        Catch ex As Exception

        End Try

        ' Recalculates again, so any amount put back above is included.
        HESAPLA()


        Try
            ' These assignments target fields rather than the locals declared inside the Try
            ' blocks above, which are out of scope here. Every saved value comes from the focused
            ' row as it now stands.
            STRIND = FATURAGRIDVIEW.GetFocusedRowCellValue("IND").ToString()
            STRBELGEIND = FATURAGRIDVIEW.GetFocusedRowCellValue("BELGEIND").ToString()
            STRGUN = FATURAGRIDVIEW.GetFocusedRowCellValue("GUN").ToString()
            STRACIKLAMA = FATURAGRIDVIEW.GetFocusedRowCellValue("ACIKLAMA").ToString()
            STRISLEMTIPI = FATURAGRIDVIEW.GetFocusedRowCellValue("ISLEMTIPI").ToString()
            STRPORTFOYNO = FATURAGRIDVIEW.GetFocusedRowCellValue("PORTFOYNO").ToString()
            ' VADE and ORJVADE must both parse as dates; otherwise no update runs, the message is
            ' shown, and the header refresh still follows.
            STRVADE = Convert.ToDateTime(FATURAGRIDVIEW.GetFocusedRowCellValue("VADE").ToString())
            STRORJVADE = Convert.ToDateTime(FATURAGRIDVIEW.GetFocusedRowCellValue("ORJVADE").ToString())
            STRTUTAR = Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("TUTAR").ToString())

            ' The ten AddWithValue calls below must stay in placeholder order. The final two,
            ' BELGEIND and IND, select the line to update.
            SORGU = "UPDATE TBLBORDROHAREKET SET CARIIND = ?,GUN=?,VADE=?,ORJVADE=?,TUTAR=?,ACIKLAMA=?,PORTFOYNO=?,ISLEMTIPI=? WHERE BELGEIND = ? and IND = ?"
            Dim cmd1 As OleDb.OleDbCommand = New OleDb.OleDbCommand(SORGU, CN)
            cmd1.Parameters.AddWithValue("CARIIND", CARIIND.Text)
            cmd1.Parameters.AddWithValue("GUN", STRGUN)
            cmd1.Parameters.AddWithValue("VADE", STRVADE)
            cmd1.Parameters.AddWithValue("ORJVADE", STRORJVADE)
            cmd1.Parameters.AddWithValue("TUTAR", STRTUTAR)
            cmd1.Parameters.AddWithValue("ACIKLAMA", STRACIKLAMA)
            cmd1.Parameters.AddWithValue("PORTFOYNO", STRPORTFOYNO)
            cmd1.Parameters.AddWithValue("ISLEMTIPI", STRISLEMTIPI)
            cmd1.Parameters.AddWithValue("BELGEIND", STRBELGEIND)
            cmd1.Parameters.AddWithValue("IND", STRIND)
            CN.Open()
            cmd1.CommandText = SORGU
            cmd1.ExecuteNonQuery()
            CN.Close()

            ' The four checks test distinct ISLEMTIPI values, so at most one mirror update runs.
            ' Each update finds its row by the document's BELGEIND plus SATIRIND equal to this
            ' line's IND.
            If STRISLEMTIPI = "Nakit" Then
                Try
                    STRBELGETARIH = Convert.ToDateTime(txtBelgeTarihi.Text).ToString
                    ' GETDATE() is evaluated by the database server, so EDTDATE takes the server's
                    ' clock, not the client's.
                    SORGU = "UPDATE TBLKASAHAREKETLERI SET BELGEIND = ?,SUBE = ?,KASA=?,BELGETARIHI = ?,BELGENO=?,ACIKLAMA = ?,GIREN = ?, CIKAN = ?,PARABIRIMI = ?,EDTUSER = ?,EDTDATE = GETDATE() WHERE BELGEIND = ? and SATIRIND = ?"

                    Dim cmd2 As OleDb.OleDbCommand = New OleDb.OleDbCommand(SORGU, CN)
                    ' The parameter labelled YENIBELGEIND fills the first placeholder, the SET
                    ' BELGEIND, from IND.Text. The WHERE clause matches the line's own BELGEIND,
                    ' which is added near the end.
                    cmd2.Parameters.AddWithValue("YENIBELGEIND", IND.Text)
                    cmd2.Parameters.AddWithValue("SUBE", txtSube.Text)
                    cmd2.Parameters.AddWithValue("KASA", txtKasa.Text)
                    cmd2.Parameters.AddWithValue("BELGETARIHI", STRBELGETARIH)
                    cmd2.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text & txtBelgeNo.Text)
                    cmd2.Parameters.AddWithValue("ACIKLAMA", STRACIKLAMA)
                    ' The form title sets the direction. The plain Giriş title fills GIREN and
                    ' Çıkış fills CIKAN; their İade variants swap the two. With any other title
                    ' neither value is added, so the command has fewer values than placeholders.
                    If Text = "Cari Giriş Bordrosu" Then
                        cmd2.Parameters.AddWithValue("GIREN", STRTUTAR)
                        cmd2.Parameters.AddWithValue("CIKAN", 0)

                    ElseIf Text = "Cari Çıkış Bordrosu" Then
                        cmd2.Parameters.AddWithValue("GIREN", 0)
                        cmd2.Parameters.AddWithValue("CIKAN", STRTUTAR)

                    ElseIf Text = "Cari Giriş Bordrosu (İade)" Then
                        cmd2.Parameters.AddWithValue("GIREN", 0)
                        cmd2.Parameters.AddWithValue("CIKAN", STRTUTAR)
                    ElseIf Text = "Cari Çıkış Bordrosu (İade)" Then
                        cmd2.Parameters.AddWithValue("GIREN", STRTUTAR)
                        cmd2.Parameters.AddWithValue("CIKAN", 0)
                    End If
                    cmd2.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                    ' EDTUSER records the user name held by OleHelper.
                    cmd2.Parameters.AddWithValue("EDTUSER", OleHelper.UserName)
                    cmd2.Parameters.AddWithValue("BELGEIND", STRBELGEIND)
                    cmd2.Parameters.AddWithValue("SATIRIND", STRIND)

                    CN.Open()
                    cmd2.CommandText = SORGU
                    cmd2.ExecuteNonQuery()
                    CN.Close()
                Catch EX As Exception
                    CN.Close()
                    MessageBox.Show(EX.Message)
                End Try
            End If
            If STRISLEMTIPI = "EFT/Havale" Then
                Try
                    STRBELGETARIH = Convert.ToDateTime(txtBelgeTarihi.Text).ToString

                    ' BORC and ALACAK follow the same title rule as GIREN and CIKAN above. Only
                    ' the description, amount and currency are rewritten for the bank row.
                    SORGU = "UPDATE TBLBANKAHAREKETLERI SET ACIKLAMA = ?,BORC = ?, ALACAK = ?,PARABIRIMI = ? WHERE BELGEIND = ? and SATIRIND = ?"

                    Dim cmd7 As OleDb.OleDbCommand = New OleDb.OleDbCommand(SORGU, CN)
                    cmd7.Parameters.AddWithValue("ACIKLAMA", STRACIKLAMA)
                    If Text = "Cari Giriş Bordrosu" Then
                        cmd7.Parameters.AddWithValue("BORC", STRTUTAR)
                        cmd7.Parameters.AddWithValue("ALACAK", 0)
                    ElseIf Text = "Cari Çıkış Bordrosu" Then
                        cmd7.Parameters.AddWithValue("BORC", 0)
                        cmd7.Parameters.AddWithValue("ALACAK", STRTUTAR)
                    ElseIf Text = "Cari Giriş Bordrosu (İade)" Then
                        cmd7.Parameters.AddWithValue("BORC", 0)
                        cmd7.Parameters.AddWithValue("ALACAK", STRTUTAR)
                    ElseIf Text = "Cari Çıkış Bordrosu (İade)" Then
                        cmd7.Parameters.AddWithValue("BORC", STRTUTAR)
                        cmd7.Parameters.AddWithValue("ALACAK", 0)
                    End If
                    cmd7.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                    cmd7.Parameters.AddWithValue("BELGEIND", STRBELGEIND)
                    cmd7.Parameters.AddWithValue("SATIRIND", STRIND)

                    CN.Open()
                    cmd7.CommandText = SORGU
                    cmd7.ExecuteNonQuery()
                    CN.Close()
                Catch EX As Exception
                    CN.Close()
                    MessageBox.Show(EX.Message)
                End Try
            End If

            If STRISLEMTIPI = "Çek" Then
                Try
                    STRBELGETARIH = Convert.ToDateTime(txtBelgeTarihi.Text).ToString

                    ' Cheque and note rows (Çek, Senet) receive only the new due date; their
                    ' amounts are not updated here.
                    SORGU = "UPDATE TBLCEKHAREKETLERI SET VADE = ? WHERE BELGEIND = ? and SATIRIND = ?"
                    Dim cmd9 As OleDb.OleDbCommand = New OleDb.OleDbCommand(SORGU, CN)
                    cmd9.Parameters.AddWithValue("VADE", STRVADE)
                    cmd9.Parameters.AddWithValue("BELGEIND", STRBELGEIND)
                    cmd9.Parameters.AddWithValue("SATIRIND", STRIND)
                    CN.Open()
                    cmd9.CommandText = SORGU
                    cmd9.ExecuteNonQuery()
                    CN.Close()
                Catch EX As Exception
                    CN.Close()
                    MessageBox.Show(EX.Message)
                End Try
            End If
            If STRISLEMTIPI = "Senet" Then
                Try
                    STRBELGETARIH = Convert.ToDateTime(txtBelgeTarihi.Text).ToString
                    SORGU = "UPDATE TBLSENETHAREKETLERI SET VADE = ? WHERE BELGEIND = ? and SATIRIND = ?"
                    Dim cmd10 As OleDb.OleDbCommand = New OleDb.OleDbCommand(SORGU, CN)
                    cmd10.Parameters.AddWithValue("VADE", STRVADE)
                    cmd10.Parameters.AddWithValue("BELGEIND", STRBELGEIND)
                    cmd10.Parameters.AddWithValue("SATIRIND", STRIND)
                    CN.Open()
                    cmd10.CommandText = SORGU
                    cmd10.ExecuteNonQuery()
                    CN.Close()
                Catch EX As Exception
                    CN.Close()
                    MessageBox.Show(EX.Message)
                End Try
            End If
        Catch EX As Exception
            MessageBox.Show(EX.Message)
            CN.Close()
        End Try
        ' Runs after every edit, including when the line save failed and only a message was shown.
        BELGEBASLIKGUNCELLE()
    End Sub
End Class
