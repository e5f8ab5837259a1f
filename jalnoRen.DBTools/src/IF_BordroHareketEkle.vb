''' <summary>
''' Adds one line to a customer voucher: a TBLBORDROHAREKET row and, keyed by SATIRIND = the new
''' line's IND, its cash, bank, card, cheque or note movement. On a voucher where money goes out,
''' cheques and notes are endorsed from the portfolio through IF_frmPortfoydenCekCik and
''' IF_frmPortfoydenSenetCik instead.
''' </summary>
Partial Public Class IF_BordroHareketEkle

    Dim cn As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)

    ''' <summary>
    ''' Set by the caller before ShowDialog. KUR is the voucher's rate; KALANTUTAR, when above zero,
    ''' is offered as the amount.
    ''' </summary>
    Public KUR As Decimal = 0
    Public BORDRONO As String = ""
    Public SUBE As String = ""
    Public KASA As String = ""
    Public KALANTUTAR As Decimal = 0

    ''' <summary>
    ''' Money comes in on an entry voucher and on an exit voucher's return: the same split the
    ''' voucher's CellValueChanged uses for GIREN/CIKAN and BORC/ALACAK.
    ''' </summary>
    Private Function GIRISMI() As Boolean
        Return NERDENGELDI.Text = "Cari Giriş Bordrosu" Or NERDENGELDI.Text = "Cari Çıkış Bordrosu (İade)"
    End Function

    Private Sub IF_BordroHareketEkle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            txtVade.Text = Convert.ToDateTime(BELGETARIHI.Text).ToString("dd.MM.yyyy")
        Catch ex As Exception
            txtVade.Text = Date.Now.ToString("dd.MM.yyyy")
        End Try
        If KALANTUTAR > 0 Then txtTutar.Text = KALANTUTAR.ToString("n2")

        ' Incoming cheques and cards are of the customer's banks; outgoing cards are the company's.
        Try
            cn.Open()
            Dim ara As New OleDb.OleDbCommand(If(GIRISMI(), "SELECT * FROM TBLBANKAKODLARI", "SELECT * FROM TBLBANKA"), cn)
            Dim oku As OleDb.OleDbDataReader = ara.ExecuteReader
            While oku.Read
                txtCekBankaAdi.Properties.Items.Add(oku("BANKAADI"))
                txtKKBankaAdi.Properties.Items.Add(oku("BANKAADI"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    Private Sub txtIslemTipi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtIslemTipi.SelectedIndexChanged
        grpCek.Visible = txtIslemTipi.Text = "Çek"
        grpSenet.Visible = txtIslemTipi.Text = "Senet"
        grpKrediKarti.Visible = txtIslemTipi.Text = "Kredi Kartı"

        ' Paying out with a cheque or note endorses one from the portfolio. Those dialogs write the
        ' lines themselves, so this form then closes with OK and the voucher reloads.
        If GIRISMI() = False And txtIslemTipi.Text = "Çek" Then
            Dim frm As New IF_frmPortfoydenCekCik
            frm.CARIIND = CARIIND.Text
            frm.IND = BORDROIND.Text
            frm.ShowDialog(Me)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ElseIf GIRISMI() = False And txtIslemTipi.Text = "Senet" Then
            Dim frm As New IF_frmPortfoydenSenetCik
            frm.CARIIND = CARIIND.Text
            frm.IND = BORDROIND.Text
            frm.ShowDialog(Me)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub txtKKBankaAdi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtKKBankaAdi.SelectedIndexChanged
        ' Only the company's own banks (TBLBANKA) have their cards listed.
        If GIRISMI() Then Exit Sub
        txtKKKartAdi.Properties.Items.Clear()
        Try
            cn.Open()
            Dim ara As New OleDb.OleDbCommand("SELECT KART.KARTADI FROM TBLBANKAKART AS KART INNER JOIN TBLBANKA AS BANKA ON BANKA.IND = KART.BANKAIND WHERE BANKA.BANKAADI = ?", cn)
            ara.Parameters.AddWithValue("BANKAADI", txtKKBankaAdi.Text)
            Dim oku As OleDb.OleDbDataReader = ara.ExecuteReader
            While oku.Read
                txtKKKartAdi.Properties.Items.Add(oku("KARTADI"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the line and its movement with the columns and ACIKLAMA layout the edit forms, the
    ''' voucher's grid, in-grid edit and delete code read back.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim ISLEMTIPI As String = txtIslemTipi.Text
        Dim TUTAR As Decimal = 0
        Dim VADE As Date
        Dim TARIH As Date
        Try
            TUTAR = Convert.ToDecimal(txtTutar.Text)
            VADE = Convert.ToDateTime(txtVade.Text)
            TARIH = Convert.ToDateTime(BELGETARIHI.Text)
        Catch ex As Exception
            TUTAR = 0
        End Try

        Dim ACIKLAMA As String = txtAciklama.Text
        Dim EKSIK As Boolean = TUTAR = 0
        Select Case ISLEMTIPI
            Case "Çek"
                EKSIK = EKSIK Or txtCekBankaAdi.Text = "" Or txtCekNo.Text = "" Or txtCekKesideEden.Text = ""
                ACIKLAMA = txtCekBankaAdi.Text & "/" & txtCekSubeAdi.Text & "/" & txtCekHesapNo.Text & "/" & txtCekNo.Text & "/" & txtCekKesideEden.Text & "/" & txtCekKesideYeri.Text & "/Not: " & txtAciklama.Text
            Case "Senet"
                EKSIK = EKSIK Or txtSenetKesideEden.Text = "" Or txtSenetVergiDairesi.Text = "" Or txtSenetVergiNo.Text = "" Or txtSenetSehir.Text = ""
                ACIKLAMA = txtSenetKesideEden.Text & "/" & txtSenetVergiDairesi.Text & "/" & txtSenetVergiNo.Text & "/" & txtSenetSehir.Text & "/Not: " & txtAciklama.Text
            Case "Kredi Kartı"
                EKSIK = EKSIK Or txtKKBankaAdi.Text = "" Or txtKKKartAdi.Text = ""
                ACIKLAMA = txtKKBankaAdi.Text & "/" & txtKKKartAdi.Text & "/" & txtKKKartNo.Text & "/" & txtKKBelgeNo.Text & "/Taksit:" & txtKKTaksit.Text
        End Select
        If EKSIK Then
            MessageBox.Show("Zorunlu Alanlar veya Tutar Değeri Boş veya '0' Olamaz!", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtTutar.Focus()
            Exit Sub
        End If

        Try
            cn.Open()
            Dim cmd As New OleDb.OleDbCommand("INSERT INTO TBLBORDROHAREKET (CARIIND,BELGEIND,GUN,ISLEMTIPI,PORTFOYNO,VADE,ORJVADE,ACIKLAMA,TUTAR) VALUES (?,?,'0',?,'',?,?,?,?); SELECT SCOPE_IDENTITY()", cn)
            cmd.Parameters.AddWithValue("CARIIND", CARIIND.Text)
            cmd.Parameters.AddWithValue("BELGEIND", BORDROIND.Text)
            cmd.Parameters.AddWithValue("ISLEMTIPI", ISLEMTIPI)
            cmd.Parameters.AddWithValue("VADE", VADE)
            cmd.Parameters.AddWithValue("ORJVADE", VADE)
            cmd.Parameters.AddWithValue("ACIKLAMA", ACIKLAMA)
            cmd.Parameters.AddWithValue("TUTAR", TUTAR)
            Dim SATIRIND As String = cmd.ExecuteScalar.ToString

            Dim hrk As OleDb.OleDbCommand = Nothing
            Select Case ISLEMTIPI
                Case "Nakit"
                    ' BELGETIPI is the voucher caption: the voucher deletes its cash rows by it.
                    hrk = New OleDb.OleDbCommand("INSERT INTO TBLKASAHAREKETLERI (BELGEIND,SATIRIND,BELGETIPI,SUBE,KASA,BELGETARIHI,BELGENO,ACIKLAMA,GIREN,CIKAN,PARABIRIMI,EDTUSER,EDTDATE) VALUES (?,?,?,?,?,?,?,?,?,?,(SELECT PARABIRIMI FROM TBLBORDROBASLIK WHERE IND = ?),?,GETDATE())", cn)
                    hrk.Parameters.AddWithValue("BELGEIND", BORDROIND.Text)
                    hrk.Parameters.AddWithValue("SATIRIND", SATIRIND)
                    hrk.Parameters.AddWithValue("BELGETIPI", NERDENGELDI.Text)
                    hrk.Parameters.AddWithValue("SUBE", SUBE)
                    hrk.Parameters.AddWithValue("KASA", KASA)
                    hrk.Parameters.AddWithValue("BELGETARIHI", TARIH)
                    hrk.Parameters.AddWithValue("BELGENO", BORDRONO)
                    hrk.Parameters.AddWithValue("ACIKLAMA", ACIKLAMA)
                    hrk.Parameters.AddWithValue("GIREN", If(GIRISMI(), TUTAR, 0D))
                    hrk.Parameters.AddWithValue("CIKAN", If(GIRISMI(), 0D, TUTAR))
                    hrk.Parameters.AddWithValue("PARABIRIMI", BORDROIND.Text)
                    hrk.Parameters.AddWithValue("EDTUSER", OleHelper.UserName)
                Case "EFT/Havale"
                    ' The voucher deletes its bank rows by the type 'EFT/Havale Giriş', so every line's
                    ' row carries it; BORC or ALACAK gives the direction.
                    hrk = New OleDb.OleDbCommand("INSERT INTO TBLBANKAHAREKETLERI (BELGEIND,SATIRIND,BELGETIPI,ACIKLAMA,BORC,ALACAK,PARABIRIMI) VALUES (?,?,?,?,?,?,(SELECT PARABIRIMI FROM TBLBORDROBASLIK WHERE IND = ?))", cn)
                    hrk.Parameters.AddWithValue("BELGEIND", BORDROIND.Text)
                    hrk.Parameters.AddWithValue("SATIRIND", SATIRIND)
                    hrk.Parameters.AddWithValue("BELGETIPI", "EFT/Havale Giriş")
                    hrk.Parameters.AddWithValue("ACIKLAMA", ACIKLAMA)
                    hrk.Parameters.AddWithValue("BORC", If(GIRISMI(), TUTAR, 0D))
                    hrk.Parameters.AddWithValue("ALACAK", If(GIRISMI(), 0D, TUTAR))
                    hrk.Parameters.AddWithValue("PARABIRIMI", BORDROIND.Text)
                Case "Kredi Kartı"
                    ' "Tek Çekim" is stored as 1 instalment, as the card edit form reads it back.
                    Dim TAKSIT As Decimal = If(txtKKTaksit.Text = "Tek Çekim", 1D, Convert.ToDecimal(txtKKTaksit.Text))
                    hrk = New OleDb.OleDbCommand("INSERT INTO TBLKREDIKARTIHAREKETLERI (SATIRIND,BELGEIND,BELGETIPI,BANKAADI,KARTADI,KARTNO,ONAYKODU,ISLEMTARIHI,SKTAY,SKTYIL,TAKSIT,TUTAR,TAKSITTUTARI) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?)", cn)
                    hrk.Parameters.AddWithValue("SATIRIND", SATIRIND)
                    hrk.Parameters.AddWithValue("BELGEIND", BORDROIND.Text)
                    hrk.Parameters.AddWithValue("BELGETIPI", NERDENGELDI.Text)
                    hrk.Parameters.AddWithValue("BANKAADI", txtKKBankaAdi.Text)
                    hrk.Parameters.AddWithValue("KARTADI", txtKKKartAdi.Text)
                    hrk.Parameters.AddWithValue("KARTNO", txtKKKartNo.Text)
                    hrk.Parameters.AddWithValue("ONAYKODU", txtKKBelgeNo.Text)
                    hrk.Parameters.AddWithValue("ISLEMTARIHI", VADE)
                    hrk.Parameters.AddWithValue("SKTAY", txtSKTAY.Text)
                    hrk.Parameters.AddWithValue("SKTYIL", txtSKTYIL.Text)
                    hrk.Parameters.AddWithValue("TAKSIT", TAKSIT)
                    hrk.Parameters.AddWithValue("TUTAR", TUTAR)
                    hrk.Parameters.AddWithValue("TAKSITTUTARI", TUTAR / TAKSIT)
                Case "Çek", "Senet"
                    ' The portfolio number is the line's own IND, so it is unique; the endorsement,
                    ' detail and delete code follow the cheque or note by it.
                    Dim komut As New OleDb.OleDbCommand("UPDATE TBLBORDROHAREKET SET PORTFOYNO = ? WHERE IND = ?", cn)
                    komut.Parameters.AddWithValue("PORTFOYNO", SATIRIND)
                    komut.Parameters.AddWithValue("IND", SATIRIND)
                    komut.ExecuteNonQuery()
                    If ISLEMTIPI = "Çek" Then
                        ' BANKAIND has no source for a customer's bank; the endorsement reads it without a null check.
                        hrk = New OleDb.OleDbCommand("INSERT INTO TBLCEKHAREKETLERI (BANKAIND,BANKAADI,SUBEADI,HESAPNO,CEKNO,KESIDEEDEN,KESIDEYERI,VADE,TUTAR,[NOT],CARIIND,BELGEIND,SATIRIND,PORTFOYNO,DURUM,KILIT) VALUES ('0',?,?,?,?,?,?,?,?,?,?,?,?,?,'Portföye Girdi','False')", cn)
                        hrk.Parameters.AddWithValue("BANKAADI", txtCekBankaAdi.Text)
                        hrk.Parameters.AddWithValue("SUBEADI", txtCekSubeAdi.Text)
                        hrk.Parameters.AddWithValue("HESAPNO", txtCekHesapNo.Text)
                        hrk.Parameters.AddWithValue("CEKNO", txtCekNo.Text)
                        hrk.Parameters.AddWithValue("KESIDEEDEN", txtCekKesideEden.Text)
                        hrk.Parameters.AddWithValue("KESIDEYERI", txtCekKesideYeri.Text)
                    Else
                        hrk = New OleDb.OleDbCommand("INSERT INTO TBLSENETHAREKETLERI (KESIDEEDEN,VERGIDAIRESI,VERGINO,SEHIR,ADRES1,ADRES2,VADE,TUTAR,[NOT],CARIIND,BELGEIND,SATIRIND,PORTFOYNO,DURUM,KILIT) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,'Portföye Girdi','False')", cn)
                        hrk.Parameters.AddWithValue("KESIDEEDEN", txtSenetKesideEden.Text)
                        hrk.Parameters.AddWithValue("VERGIDAIRESI", txtSenetVergiDairesi.Text)
                        hrk.Parameters.AddWithValue("VERGINO", txtSenetVergiNo.Text)
                        hrk.Parameters.AddWithValue("SEHIR", txtSenetSehir.Text)
                        hrk.Parameters.AddWithValue("ADRES1", txtSenetAdres1.Text)
                        hrk.Parameters.AddWithValue("ADRES2", txtSenetAdres2.Text)
                    End If
                    hrk.Parameters.AddWithValue("VADE", VADE)
                    hrk.Parameters.AddWithValue("TUTAR", TUTAR)
                    hrk.Parameters.AddWithValue("NOT", txtAciklama.Text)
                    hrk.Parameters.AddWithValue("CARIIND", CARIIND.Text)
                    hrk.Parameters.AddWithValue("BELGEIND", BORDROIND.Text)
                    hrk.Parameters.AddWithValue("SATIRIND", SATIRIND)
                    hrk.Parameters.AddWithValue("PORTFOYNO", SATIRIND)
            End Select
            hrk.ExecuteNonQuery()
            cn.Close()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
