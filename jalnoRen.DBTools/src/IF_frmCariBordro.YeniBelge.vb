' Creates, numbers, loads and closes a current-account payment slip held in TBLBORDROBASLIK, with
' its lines in TBLBORDROHAREKET and a matching row in TBLCARIHAREKETLERI. ShowBelge is the entry
' point: it stores the slip id in the IND text box and the slip type in the form caption, then
' either creates a new slip through YENIBELGE or defers to ESKIBELGE. Every later query keys on
' that IND and caption pair, so both must be set before the grid is used or the form closes. Each
' database step opens and closes the connection from GetCn on its own, and a failing step shows
' its message without stopping the later steps. On close, the form deletes a slip that has no
' lines, or makes sure its ledger row exists and checks the collected amount against the total.
Imports System.Math
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Convert
Imports DevExpress.XtraEditors.Controls
Partial Public Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs when the form closes. A slip with no lines is removed together with its ledger row;
    ''' otherwise the handler ensures the ledger row exists, then runs the balance check and may
    ''' cancel the close.
    ''' </summary>
    Private Sub frmYeniCariGirisBordrosu_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim cn As OleDbConnection
        cn = GetCn()
        ' Set before any query, so the caller still gets OK when the count fails and the handler
        ' returns early.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Starts as "0". If the count query fails, the handler stops and the slip is kept.
        Dim sayi As String = "0"
        Try
            cn.Open()
            ' Counts the lines saved under this slip id. The reader value is stored as text, so
            ' the test below compares it with the string "0".
            Dim komut As New OleDb.OleDbCommand("SELECT COUNT(BELGEIND) AS SAYI FROM TBLBORDROHAREKET WHERE BELGEIND = ?", cn)
            komut.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                sayi = okuyucu("SAYI")
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        'BURASI SATIR OLMADIĞI İÇİN EĞER BELGE İLK AÇILDIĞI GİBİYSE BELGE SİLİNİR
        If sayi = "0" Then
            ' The header delete and the ledger delete are separate Try blocks, so a failure in the
            ' first still lets the second run.
            Try
                cn.Open()
                Dim komut As New OleDb.OleDbCommand("DELETE FROM TBLBORDROBASLIK WHERE IND = ?", cn)
                komut.Parameters.AddWithValue("IND", Me.IND.Text)
                komut.ExecuteNonQuery()
                cn.Close()
            Catch ex As Exception
                cn.Close()
                MessageBox.Show(ex.Message)
            End Try

            Try
                cn.Open()
                ' Matches the ledger row on the caption and the id together, which is the same
                ' pair YENIBELGE inserted it with.
                Dim komut As New OleDb.OleDbCommand("DELETE FROM TBLCARIHAREKETLERI WHERE BELGETIPI = ? AND BELGEIND = ?", cn)
                komut.Parameters.AddWithValue("BELGETIPI", Me.Text)
                komut.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
                komut.ExecuteNonQuery()
                cn.Close()
            Catch ex As Exception
                cn.Close()
                MessageBox.Show(ex.Message)
            End Try
        Else
            ' -1 marks a failed count. Because it is not 0, the insert and BELGEBASLIKGUNCELLE
            ' below are skipped.
            Dim cariHarket As Integer = 0
            Try
                ' An error while counting is shown and no new entry is inserted.
                cariHarket = Convert.ToInt32(OleHelper.GetDataValue("SELECT COUNT(IND) FROM TBLCARIHAREKETLERI WHERE BELGEIND = '" & Me.IND.Text & "' AND BELGETIPI = '" & Me.Text & "'"))
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                cariHarket = -1
            End Try

            'BURADA EĞER TBLCARIHAREKETLERINE EKLENMEDIYSE EKLIYOR. EKLENDIYSE ZATEN MALIYET GÜNCELLE VERISINE GEÇER.
            If cariHarket = 0 Then
                Try
                    Try
                        cn.Open()
                        ' Uses the same column set as the ledger insert in YENIBELGE, with BORC
                        ' and ALACAK written as '0'. A date or rate text that cannot be converted
                        ' throws here and is reported by the inner Catch.
                        Dim komut As New OleDb.OleDbCommand("INSERT INTO TBLCARIHAREKETLERI (CARIIND,BELGEIND,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,BORC,ALACAK,KUR) " & _
                                                              "VALUES (?,?,?,?,?,?,?,?,?,?,'0','0',?)", cn)
                        komut.Parameters.AddWithValue("CARIIND", Me.CARIIND.Text)
                        komut.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
                        komut.Parameters.AddWithValue("BELGETIPI", Me.Text)
                        komut.Parameters.AddWithValue("BELGENO", Me.txtBelgeSeri.Text & Me.txtBelgeNo.Text)
                        komut.Parameters.AddWithValue("PARABIRIMI", Me.txtParaBirimi.Text)
                        komut.Parameters.AddWithValue("OK1", Me.txtOK1.Text)
                        komut.Parameters.AddWithValue("OK2", Me.txtOK2.Text)
                        komut.Parameters.AddWithValue("OK3", Me.txtOK3.Text)
                        komut.Parameters.AddWithValue("ACIKLAMA", Me.TXT_ALTACIKLAMA.Text)
                        komut.Parameters.AddWithValue("TARIH", Convert.ToDateTime(Me.txtBelgeTarihi.Text))
                        komut.Parameters.AddWithValue("KUR", Convert.ToDecimal(Me.txtKurORJ.Text))
                        komut.ExecuteNonQuery()
                        cn.Close()
                    Catch ex As Exception
                        cn.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                Catch ex As Exception

                End Try
                ' Runs whenever the count was 0, even if the insert above failed.
                BELGEBASLIKGUNCELLE()
            End If

            'BORCLU ÖDEMESI KONTROLÜ
            If Me.KAPATILANFATURAIND.Text = "0" Then
                HESAPLA()
            Else
                Dim topla As Decimal = 0
                Dim kalan As Decimal = 0
                Dim doviz As Decimal = 0
                Dim digerdoviz As Decimal = 0
                ' Each value passes through Convert.ToDecimal, then ToString, then CDec under the
                ' current culture. Text that is not numeric throws, and nothing in this handler
                ' catches it.
                topla = CDec(Convert.ToDecimal(Me.txtAnaToplam.Text).ToString)
                kalan = CDec(Convert.ToDecimal(Me.txtKalanTutar.Text).ToString)
                doviz = CDec(Convert.ToDecimal(Me.txtTahsilatTutari.Text).ToString)
                ' Only exact equality locks anything. Example: a total of 500 and a collected
                ' amount of 500 lock both headers. A collected amount of 450 with txtKalanTutar at
                ' 50 warns "Eksik" and keeps the form open. If the two amounts differ but the
                ' remaining text is 0, no branch runs and the form closes unlocked.
                If doviz = topla Then
                    Try
                        cn.Open()
                        ' KILIT is written as the string 'True' and not as a bit literal.
                        Dim komut As New OleDbCommand("UPDATE TBLFATBASLIK SET KILIT = 'True' WHERE IND = ?", cn)
                        komut.Parameters.AddWithValue("IND", Me.KAPATILANFATURAIND.Text)
                        komut.ExecuteNonQuery()
                        cn.Close()
                    Catch ex As Exception
                        cn.Close()
                        MessageBox.Show(ex.Message)
                    End Try

                    Try
                        cn.Open()
                        ' Locks the slip and records the linked invoice id in ALTBELGEIND in the
                        ' same update.
                        Dim komut As New OleDbCommand("UPDATE TBLBORDROBASLIK SET KILIT = 'True', ALTBELGEIND = ? WHERE IND = ?", cn)
                        komut.Parameters.AddWithValue("ALTBELGEIND", Me.KAPATILANFATURAIND.Text)
                        komut.Parameters.AddWithValue("IND", Me.IND.Text)
                        komut.ExecuteNonQuery()
                        cn.Close()
                    Catch ex As Exception
                        cn.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                    HESAPLA()
                ElseIf kalan < 0 Then
                    ' Removes the minus sign for display only. Example: "-25,00" is shown as
                    ' "25,00".
                    Dim sonuc As String = Me.txtKalanTutar.Text
                    sonuc = sonuc.Replace("-", "")
                    MessageBox.Show(sonuc & " " & Me.txtParaBirimi.Text & " Fazla Tahsil Ettiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Cancelling keeps the form open so the user can correct the amounts.
                    e.Cancel = True
                ElseIf kalan > 0 Then
                    MessageBox.Show(Me.txtKalanTutar.Text & " " & Me.txtParaBirimi.Text & " Eksik Tahsil Ettiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    e.Cancel = True
                End If
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Raises the priority of the whole process to High, not just this form.
    ''' </summary>
    Private Sub frmYeniCariGirisBordrosu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim surec As Process
        surec = Process.GetCurrentProcess()
        surec.PriorityClass = ProcessPriorityClass.High
        Dim cn As OleDbConnection
        cn = GetCn()
    End Sub

    ''' <summary>
    ''' _CariIND defaults to 0, and in that case CARIIND keeps whatever value it already has. The
    ''' caption is set to the slip type because all later queries use Me.Text as BELGETIPI.
    ''' </summary>
    Public Sub ShowBelge(ByVal _BelgeIND As Integer, ByVal _BelgeTipi As String, Optional ByVal _CariIND As Integer = 0)
        Me.IND.Text = _BelgeIND
        fncBELGETIPI = _BelgeTipi

        If _CariIND <> 0 Then
            Me.CARIIND.Text = _CariIND
        End If

        Me.Text = fncBELGETIPI

        ' An id of "0" means no slip row exists yet, so YENIBELGE creates one and replaces the id.
        If Me.IND.Text = "0" Then
            YENIBELGE()
        Else
            ESKIBELGE()
        End If

    End Sub

    ''' <summary>
    ''' Fills the lookup lists, applies the saved defaults, picks the next slip number, then inserts
    ''' the header and an empty ledger row. After that it loads the grid and opens a new row for
    ''' entry.
    ''' </summary>
    Public Sub YENIBELGE()
        Dim cn As OleDbConnection
        cn = GetCn()

        'CARI BİLGİLERİNİN ALINDIĞI KISIM
        Try
            cn.Open()
            ' If several rows match, the last one read wins. If none match, the code and name
            ' fields are left unchanged.
            Dim komut As New OleDb.OleDbCommand("SELECT * FROM TBLCARI WHERE IND = ?", cn)
            komut.Parameters.AddWithValue("IND", Me.CARIIND.Text)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                Me.txtCariKodu.Text = okuyucu("FIRMAKODU")
                Me.txtCariAdi.Text = okuyucu("FIRMAUNVANI")
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        'PARA BIRIMI LISTESININ ALINDIĞI KISIM
        Try
            cn.Open()
            Dim komut As New OleDb.OleDbCommand("SELECT * FROM TBLDOVIZLER", cn)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                ' Items are appended without clearing the list first, so a second call adds
                ' duplicates. The lists below follow the same rule.
                Me.txtParaBirimi.Properties.Items.Add(okuyucu("DOVIZSEMBOLU"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        'ŞUBE LISTESININ ALINDIĞI KISIM
        Try
            cn.Open()
            Dim komut As New OleDb.OleDbCommand("SELECT * FROM TBLSUBELER", cn)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                Me.txtSube.Properties.Items.Add(okuyucu("SUBE"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        'PERSONEL LISTESININ ALINDIĞI KISIM
        Try
            cn.Open()
            Dim komut As New OleDb.OleDbCommand("SELECT * FROM TBLPERSONEL", cn)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                Me.txtPersonelAdi.Properties.Items.Add(okuyucu("ADSOYAD"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        'OK1 LISTESININ ALINDIĞI KISIM
        Try
            cn.Open()
            Dim komut As New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD1", cn)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                Me.txtOK1.Properties.Items.Add(okuyucu("OZELKOD"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        'OK2 LISTESININ ALINDIĞI KISIM
        Try
            cn.Open()
            Dim komut As New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD2", cn)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                Me.txtOK2.Properties.Items.Add(okuyucu("OZELKOD"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        'OK3 LISTESININ ALINDIĞI KISIM
        Try
            cn.Open()
            Dim komut As New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD3", cn)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                Me.txtOK3.Properties.Items.Add(okuyucu("OZELKOD"))
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        ' This dd.MM.yyyy text is parsed back further down with Convert.ToDateTime, so the parse
        ' depends on the current culture.
        Me.txtBelgeTarihi.Text = DateTime.Now.ToString("dd.MM.yyyy")

        'BELGE SERI VE SANEL KASASININ BELGE AYARLARINDAKI DEGERE ATANDIĞI KISIM
        Try
            Me.txtEvrakTipi.Text = "Normal"
            ' A missing ILKDESK or BelgeAyarlari key makes OpenSubKey return Nothing, and the
            ' chained call throws. The empty Catch swallows that, but txtEvrakTipi is already set
            ' because it is assigned first.
            Me.txtBelgeSeri.Text = Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("CRBSERI")
            Me.txtParaBirimi.Text = Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("DEFPB")
        Catch ex As Exception

        End Try

        'BELGE AYARLARI ISLEM TIPI KISMI
        Try
            ' "Toptan" is used only when the registry read throws.
            Me.txtIslemTipi.Text = Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("DEFISLEMTIPI")
        Catch ex As Exception
            Me.txtIslemTipi.Text = "Toptan"
        End Try

        'BELGE AYARLARI SUBE DEGERI
        Try
            Me.txtSube.Text = Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue("DEFSUBE")
        Catch ex As Exception

        End Try


        ' Only TL gets a fixed rate of 1,0000. For any other currency the rate text stays as it
        ' was, and an empty value makes the Convert.ToDecimal call below throw outside any Try.
        If Me.txtParaBirimi.Text = "TL" Then
            Me.txtKurORJ.Text = "1,0000"
        End If


        'BELGE NO İÇİN KOD BURADA
        Try
            cn.Open()
            ' Takes the highest BELGESERINO in the same series and adds one through CDbl. Example:
            ' 202400000041 becomes 202400000042.
            Dim komut As New OleDb.OleDbCommand("SELECT TOP 1 * FROM TBLBORDROBASLIK WHERE BELGESERI = ? ORDER BY BELGESERINO DESC", cn)
            komut.Parameters.AddWithValue("BELGESERI", Me.txtBelgeSeri.Text)
            Dim okuyucu As OleDb.OleDbDataReader = komut.ExecuteReader
            While okuyucu.Read
                Me.txtBelgeNo.Text = okuyucu("BELGESERINO")
                Me.txtBelgeNo.Text = CDbl(Me.txtBelgeNo.Text) + 1
            End While
            cn.Close()
            ' When the series has no slips and the box was empty, numbering starts at the
            ' four-digit current year followed by 00000001.
            If Me.txtBelgeNo.Text = "" Then
                Me.txtBelgeNo.Text = DateTime.Now.ToString("yyyy") & "00000001"
            Else
            End If
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        Dim mTARIH As Date = Nothing
        ' The date and the rate are converted once here and reused for both inserts below.
        mTARIH = (Convert.ToDateTime(Me.txtBelgeTarihi.Text).ToString)

        Dim mKUR As Decimal = 0
        mKUR = CDec(Convert.ToDecimal(Me.txtKurORJ.Text).ToString)

        Try
            cn.Open()
            ' GENELTOPLAM starts at '0' and CREDATE comes from the server's GETDATE(). The
            ' trailing SELECT SCOPE_IDENTITY() makes ExecuteScalar return the new header id, which
            ' replaces "0" in IND. If the insert fails, IND stays "0" and the later steps use that
            ' value.
            Dim komut As New OleDb.OleDbCommand("INSERT INTO TBLBORDROBASLIK (BELGETIPI,EVRAKTIPI,BELGETARIHI,BELGESERI,BELGESERINO,BELGENO,PARABIRIMI,CARIIND,CARIKODU,CARIADI,SUBE,KASA,PERSONEL,OK1,OK2,OK3,BELGEKURU,ALTBELGEIND,ACIKLAMA,GENELTOPLAM,CREUSER,CREDATE) " & _
                                                  "VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0',?,GETDATE()); SELECT SCOPE_IDENTITY()", cn)
            komut.Parameters.AddWithValue("BELGETIPI", Me.Text)
            komut.Parameters.AddWithValue("EVRAKTIPI", Me.txtEvrakTipi.Text)
            komut.Parameters.AddWithValue("BELGETARIHI", CDate(mTARIH))
            komut.Parameters.AddWithValue("BELGESERI", Me.txtBelgeSeri.Text)
            komut.Parameters.AddWithValue("BELGESERINO", Me.txtBelgeNo.Text)
            komut.Parameters.AddWithValue("BELGENO", Me.txtBelgeSeri.Text & Me.txtBelgeNo.Text)
            komut.Parameters.AddWithValue("PARABIRIMI", Me.txtParaBirimi.Text)
            komut.Parameters.AddWithValue("CARIIND", Me.CARIIND.Text)
            komut.Parameters.AddWithValue("CARIKODU", Me.txtCariKodu.Text)
            komut.Parameters.AddWithValue("CARIADI", Me.txtCariAdi.Text)
            komut.Parameters.AddWithValue("SUBE", Me.txtSube.Text)
            komut.Parameters.AddWithValue("KASA", Me.txtKasa.Text)
            komut.Parameters.AddWithValue("PERSONEL", Me.txtPersonelAdi.Text)
            komut.Parameters.AddWithValue("OK1", Me.txtOK1.Text)
            komut.Parameters.AddWithValue("OK2", Me.txtOK2.Text)
            komut.Parameters.AddWithValue("OK3", Me.txtOK3.Text)
            komut.Parameters.AddWithValue("BELGEKURU", CDec(mKUR))
            komut.Parameters.AddWithValue("ALTBELGEIND", Me.KAPATILANFATURAIND.Text)
            komut.Parameters.AddWithValue("ACIKLAMA", Me.TXT_ALTACIKLAMA.Text)
            komut.Parameters.AddWithValue("CREUSER", OleHelper.UserName)
            Me.IND.Text = komut.ExecuteScalar
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            cn.Open()
            ' The zero-amount ledger row is tied to the new IND. FormClosing counts this row to
            ' decide whether it still has to insert one.
            Dim komut As New OleDb.OleDbCommand("INSERT INTO TBLCARIHAREKETLERI (CARIIND,BELGEIND,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,BORC,ALACAK,KUR) " & _
                                                  "VALUES (?,?,?,?,?,?,?,?,?,?,'0','0',?)", cn)
            komut.Parameters.AddWithValue("CARIIND", Me.CARIIND.Text)
            komut.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
            komut.Parameters.AddWithValue("BELGETIPI", Me.Text)
            komut.Parameters.AddWithValue("BELGENO", Me.txtBelgeSeri.Text & Me.txtBelgeNo.Text)
            komut.Parameters.AddWithValue("PARABIRIMI", Me.txtParaBirimi.Text)
            komut.Parameters.AddWithValue("OK1", Me.txtOK1.Text)
            komut.Parameters.AddWithValue("OK2", Me.txtOK2.Text)
            komut.Parameters.AddWithValue("OK3", Me.txtOK3.Text)
            komut.Parameters.AddWithValue("ACIKLAMA", Me.TXT_ALTACIKLAMA.Text)
            komut.Parameters.AddWithValue("TARIH", CDate(mTARIH))
            komut.Parameters.AddWithValue("KUR", CDec(mKUR))
            komut.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try

        ' This block has no Catch, so a connection or query failure propagates to the
        ' caller.
        Try
        cn.Open()
        ' Left-joins the slip lines to cheque movements on the line id, and CEKNO becomes '' when
        ' there is no cheque. ACIKLAMA is converted to VARCHAR(250) so it can appear in the GROUP
        ' BY, which collapses duplicate join rows. For a new slip the result is empty, but it
        ' still gives the grid its columns.
        Dim komutgrid As New OleDbCommand("SELECT HR.IND,HR.BELGEIND,HR.TUTAR,HR.GUN,HR.ISLEMTIPI,HR.PORTFOYNO,HR.VADE,HR.ORJVADE,CONVERT(VARCHAR (250),HR.ACIKLAMA) AS ACIKLAMA,HR.CARIIND,isnull(CEK.CEKNO,'') AS CEKNO FROM TBLBORDROHAREKET AS HR LEFT JOIN TBLCEKHAREKETLERI AS CEK ON CEK.SATIRIND = HR.IND WHERE HR.BELGEIND = ? GROUP BY HR.IND,HR.BELGEIND,HR.TUTAR,HR.GUN,HR.ISLEMTIPI,HR.PORTFOYNO,HR.VADE,HR.ORJVADE,CONVERT(VARCHAR (250),HR.ACIKLAMA),HR.CARIIND,CEK.CEKNO", cn)
        komutgrid.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
        Dim dbgrid As New OleDbDataAdapter(komutgrid)
        Dim dt As New DataTable
        dbgrid.Fill(dt)
        Me.FATURAGRIDCONTROL.DataSource = dt
        komutgrid.Dispose()
        Finally
            cn.Close()
        End Try

        Try
            ' A missing or unreadable layout file is ignored, and the grid keeps its default
            ' layout.
            FATURAGRIDVIEW.RestoreLayoutFromXml("View/Layout/CariGirisBordrosu.idll")
        Catch ex As Exception

        End Try
        ' Focuses the second visible column of the new row. Fewer than two visible columns would
        ' throw here, and nothing in this method catches it.
        Me.FATURAGRIDVIEW.AddNewRow()
        Me.FATURAGRIDVIEW.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle
        Me.FATURAGRIDVIEW.FocusedColumn = Me.FATURAGRIDVIEW.VisibleColumns(1)
    End Sub

    ''' <summary>
    ''' Reloads the grid after line changes using the same query as YENIBELGE. It closes the
    ''' connection before restoring the layout, and errors in adding or focusing the new row are
    ''' swallowed.
    ''' </summary>
    Public Sub BELGEKALEMLERIYENILE()
        Dim cn As OleDbConnection
        cn = GetCn()
        'SATIR GÜNCELLEMELERINDEN SONRA GELIP GRID DOLDURUYOR
        Try
            cn.Open()
            Dim komutgrid As New OleDbCommand("SELECT HR.IND,HR.BELGEIND,HR.TUTAR,HR.GUN,HR.ISLEMTIPI,HR.PORTFOYNO,HR.VADE,HR.ORJVADE,CONVERT(VARCHAR (250),HR.ACIKLAMA) AS ACIKLAMA,HR.CARIIND,isnull(CEK.CEKNO,'') AS CEKNO FROM TBLBORDROHAREKET AS HR LEFT JOIN TBLCEKHAREKETLERI AS CEK ON CEK.SATIRIND = HR.IND WHERE HR.BELGEIND = ? GROUP BY HR.IND,HR.BELGEIND,HR.TUTAR,HR.GUN,HR.ISLEMTIPI,HR.PORTFOYNO,HR.VADE,HR.ORJVADE,CONVERT(VARCHAR (250),HR.ACIKLAMA),HR.CARIIND,CEK.CEKNO", cn)
            komutgrid.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
            Dim dbgrid As New OleDbDataAdapter(komutgrid)
            Dim dt As New DataTable
            dbgrid.Fill(dt)
            Me.FATURAGRIDCONTROL.DataSource = dt
            komutgrid.Dispose()
            cn.Close()
            Try
                FATURAGRIDVIEW.RestoreLayoutFromXml("View/Layout/CariGirisBordrosu.idll")
            Catch ex As Exception

            End Try

            Try
                Me.FATURAGRIDVIEW.AddNewRow()
                Me.FATURAGRIDVIEW.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle
                Me.FATURAGRIDVIEW.FocusedColumn = Me.FATURAGRIDVIEW.VisibleColumns(1)
            Catch ex As Exception

            End Try

        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
        ' Runs even when loading fails, and applies the n2 format to the grid's Decimal columns.
        OleHelper.setColumnDisplayFormat(Me.FATURAGRIDVIEW, "Decimal", "n2")

    End Sub
End Class
