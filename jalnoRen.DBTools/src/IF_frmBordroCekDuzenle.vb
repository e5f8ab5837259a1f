''' <summary>
''' Edits one cheque line of a customer voucher: the TBLBORDROHAREKET row keyed by IND and its
''' TBLCEKHAREKETLERI row keyed by SATIRIND. The cheque twin of IF_frmBordroSenetDuzenle.
''' </summary>
Partial Public Class IF_frmBordroCekDuzenle

    ''' <summary>
    ''' Reads one cheque row into the edit boxes and, on save, writes the boxes back to both the
    ''' voucher line and the cheque row. Both methods share the single connection cn, opening it for
    ''' each statement and closing it afterwards, in each Catch too. IND.Text and BORDROIND select
    ''' the rows, so they must hold the line's keys before BILGILERIGETIR or the save runs. The lock
    ''' state read on load only decides which boxes stay enabled; the save writes whatever the boxes
    ''' hold.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
    ''' <summary>
    ''' These fields are never reset, so if no row matches they keep the values from an earlier
    ''' load.
    ''' </summary>
    Dim KILIT As String
    Dim DURUM As String

    ''' <summary>
    ''' Set by the caller: the voucher's IND, which both rows carry as BELGEIND.
    ''' </summary>
    Public BORDROIND As String = "0"

    ''' <summary>
    ''' Loads the cheque whose SATIRIND equals IND.Text. A cheque endorsed on (KILIT "True") or
    ''' one taken out of the portfolio ("Ciro Edildi") keeps only its note editable.
    ''' </summary>
    Sub BILGILERIGETIR()
        ' Makes sure cn is closed before the Open below, because opening an already open
        ' connection throws.
        Try : cn.Close() : Catch ex As Exception : End Try
        ' Today's date is the default and stays if no row matches or VADE does not convert to a
        ' date.
        txtCekVade.Text = Date.Now.ToString("dd.MM.yyyy")
        Try
            cn.Open()
            Dim sor As New OleDb.OleDbCommand("SELECT * FROM TBLCEKHAREKETLERI WHERE SATIRIND = ?", cn)
            sor.Parameters.AddWithValue("SATIRIND", IND.Text)
            Dim oku As OleDb.OleDbDataReader = sor.ExecuteReader
            ' If several rows share the SATIRIND, the boxes end up with the last row's values.
            While oku.Read
                txtCekBankaAdi.Text = oku.Item("BANKAADI").ToString
                txtCekSubeAdi.Text = oku.Item("SUBEADI").ToString
                txtCekHesapNo.Text = oku.Item("HESAPNO").ToString
                txtCekNo.Text = oku.Item("CEKNO").ToString
                txtCekKesideEden.Text = oku.Item("KESIDEEDEN").ToString
                txtCekKesideYeri.Text = oku.Item("KESIDEYERI").ToString
                Try
                    txtCekVade.Text = Convert.ToDateTime(oku.Item("VADE")).ToString("dd.MM.yyyy")
                Catch ex As Exception
                End Try
                ' A null TUTAR throws here, so NOT, KILIT and DURUM are not read and the Catch
                ' closes the connection.
                txtCekTutar.Text = Convert.ToDecimal(oku.Item("TUTAR")).ToString
                txtCekNot.Text = oku.Item("NOT").ToString
                KILIT = oku.Item("KILIT").ToString
                DURUM = oku.Item("DURUM").ToString
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try

        ' KILIT is compared as text, matching a Boolean column's "True". The note box is never
        ' disabled.
        If KILIT = "True" Or DURUM = "Ciro Edildi" Then
            txtCekBankaAdi.Enabled = False
            txtCekSubeAdi.Enabled = False
            txtCekHesapNo.Enabled = False
            txtCekNo.Enabled = False
            txtCekKesideEden.Enabled = False
            txtCekKesideYeri.Enabled = False
            txtCekVade.Enabled = False
            txtCekTutar.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Like the note form, saves only for the two voucher captions, and writes VADE but not ORJVADE
    ''' (the grid keeps VADE = ORJVADE + GUN).
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' With any other caption the button does nothing and the form stays open.
        If NERDENGELDI.Text = "Cari Giriş Bordrosu" Or NERDENGELDI.Text = "Cari Çıkış Bordrosu" Then
            Try
                ' An unparsable amount or date throws into the outer Catch, so neither update
                ' runs.
                Dim TUTAR As Decimal = Convert.ToDecimal(txtCekTutar.Text.ToString)
                Dim VADE As Date = Convert.ToDateTime(txtCekVade.Text)
                ' Bank name, cheque number and drawer are required; branch, account number and
                ' place may be empty.
                If TUTAR = 0 Or txtCekBankaAdi.Text = "" Or txtCekNo.Text = "" Or txtCekKesideEden.Text = "" Then
                    MessageBox.Show("Zorunlu Alanlar veya Tutar Değeri Boş veya '0' Olamaz!", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    txtCekTutar.Focus()
                Else
                    Try
                        Dim cmd As New OleDb.OleDbCommand("UPDATE TBLBORDROHAREKET SET VADE = ?, TUTAR = ?, ACIKLAMA = ? WHERE BELGEIND = ? AND IND = ?", cn)
                        cmd.Parameters.AddWithValue("VADE", VADE)
                        cmd.Parameters.AddWithValue("TUTAR", TUTAR)
                        ' All cheque fields are packed with "/". For example, bank "X", branch
                        ' "Y", account "1", number "2", drawer "Z", place "W" and note "n" give
                        ' "X/Y/1/2/Z/W/Not: n".
                        cmd.Parameters.AddWithValue("ACIKLAMA", txtCekBankaAdi.Text & "/" & txtCekSubeAdi.Text & "/" & txtCekHesapNo.Text & "/" & txtCekNo.Text & "/" & txtCekKesideEden.Text & "/" & txtCekKesideYeri.Text & "/Not: " & txtCekNot.Text)
                        ' The ? placeholders bind by position, so these values must stay in the
                        ' statement's order.
                        cmd.Parameters.AddWithValue("BELGEIND", BORDROIND)
                        cmd.Parameters.AddWithValue("IND", IND.Text)
                        cn.Open()
                        cmd.ExecuteNonQuery()
                        cn.Close()
                    Catch exception As Exception
                        MessageBox.Show(exception.Message)
                        cn.Close()
                    End Try

                    ' Runs even if the voucher line update failed, since each update has its own
                    ' Try.
                    Try
                        ' NOT is bracketed because it is an SQL keyword.
                        Dim cmd As New OleDb.OleDbCommand("UPDATE TBLCEKHAREKETLERI SET BANKAADI = ?,SUBEADI = ?,HESAPNO = ?,CEKNO = ?,KESIDEEDEN = ?,KESIDEYERI = ?,VADE = ?,TUTAR = ?,[NOT] = ? WHERE BELGEIND = ? AND SATIRIND = ?", cn)
                        cmd.Parameters.AddWithValue("BANKAADI", txtCekBankaAdi.Text)
                        cmd.Parameters.AddWithValue("SUBEADI", txtCekSubeAdi.Text)
                        cmd.Parameters.AddWithValue("HESAPNO", txtCekHesapNo.Text)
                        cmd.Parameters.AddWithValue("CEKNO", txtCekNo.Text)
                        cmd.Parameters.AddWithValue("KESIDEEDEN", txtCekKesideEden.Text)
                        cmd.Parameters.AddWithValue("KESIDEYERI", txtCekKesideYeri.Text)
                        cmd.Parameters.AddWithValue("VADE", VADE)
                        cmd.Parameters.AddWithValue("TUTAR", TUTAR)
                        cmd.Parameters.AddWithValue("NOT", txtCekNot.Text)
                        cmd.Parameters.AddWithValue("BELGEIND", BORDROIND)
                        cmd.Parameters.AddWithValue("SATIRIND", IND.Text)
                        cn.Open()
                        cmd.ExecuteNonQuery()
                        cn.Close()
                    Catch exception As Exception
                        MessageBox.Show(exception.Message)
                        cn.Close()
                    End Try

                    ' The form closes once both updates have been attempted, whatever they
                    ' reported.
                    Me.Close()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

End Class
