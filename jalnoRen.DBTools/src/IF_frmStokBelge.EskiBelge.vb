' Loads a saved stock document into this form and recomputes stored prices and costs for a
' document's lines. ShowBelge copies its arguments into IND, BELGETIPISTR, CARIIND and the form
' title. It then calls YENIBELGE when the id is "0" and ESKIBELGE otherwise, and afterwards sets
' menu and field visibility from substrings of the title. ESKIBELGE fills lookup combos, reads the
' header row, locks controls, refreshes account data, then calls HESAPLA, BELGEKALEMLERIYENILE and
' FaturaToplamlariDuzelt in that order. TOPTANFATURAHESAPLA reads the lines and writes net price
' and cost to the line, unit and stock movement tables. The title picks tables and branches in
' both methods, so it must hold the document type before either runs.
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars.Ribbon
Imports System.IO
Imports FastReport
Imports System.ServiceModel
Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    Sub ESKIBELGE()
        ' One connection object serves every query below. Each block opens and closes it, and each
        ' Catch also closes it, so a failed block still lets the next block Open again.
        Dim baglanti As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            ' Each currency row appends its symbol to the combo items. Items are appended and
            ' never cleared here, so loading a second time on the same form lists every value
            ' twice.
            komut = New OleDb.OleDbCommand("SELECT * FROM TBLDOVIZLER", baglanti)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            While RECORD.Read
                txtParaBirimi.Properties.Items.Add(RECORD("DOVIZSEMBOLU"))
            End While

            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            ' Branch names fill the branch combo the same way, one item per row, in reader order.
            komut = New OleDb.OleDbCommand("SELECT * FROM TBLSUBELER", baglanti)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            While RECORD.Read
                txtSube.Properties.Items.Add(RECORD("SUBE"))
            End While

            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try



        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            ' Personnel names fill the personnel combo. A failure here shows its message and the
            ' method goes on to the next list.
            komut = New OleDb.OleDbCommand("SELECT * FROM TBLPERSONEL", baglanti)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            While RECORD.Read
                txtPersonelAdi.Properties.Items.Add(RECORD("ADSOYAD"))
            End While

            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            ' The three special-code combos come from three separate tables, and all three read
            ' the same column name OZELKOD.
            komut = New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD1", baglanti)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            While RECORD.Read
                txtOK1.Properties.Items.Add(RECORD("OZELKOD"))
            End While

            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            komut = New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD2", baglanti)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            While RECORD.Read
                txtOK2.Properties.Items.Add(RECORD("OZELKOD"))
            End While

            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            komut = New OleDb.OleDbCommand("SELECT * FROM TBLBELGEOZELKOD3", baglanti)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            While RECORD.Read
                txtOK3.Properties.Items.Add(RECORD("OZELKOD"))
            End While

            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try

        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            ' The header table name is built as "TBL" + Belge.BelgeTipi_TABLO(Me.Text) + "BASLIK",
            ' so the title must already name the document type. ACIKLAMA is cast to varchar(8000)
            ' under the alias ACIKLAMA1, which is the column read further down.
            komut = New OleDb.OleDbCommand("SELECT *,CONVERT(varchar(8000), ACIKLAMA) AS ACIKLAMA1 FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = ?", baglanti)
            ' OleDb "?" placeholders are bound by position, not by name, so the parameter name
            ' here is only a label.
            komut.Parameters.AddWithValue("IND", IND.Text)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            ' If several rows matched, the last one's values would remain. If none match, every
            ' control keeps its earlier text and ALTBELGETIPI keeps its earlier value.
            While RECORD.Read
                ' These columns have no guard. A NULL in any of them ends the header load at that
                ' field, and the outer handler shows its message.
                CARIIND.Text = RECORD("CARIIND")
                FATURATIPI = RECORD("FATURATIPI")
                ' The tax kind is read before the document kind, whose change runs BELGETIPIBUL.
                Try
                    txtVergiTipi.Text = RECORD("VERGITIPI")
                Catch ex As Exception

                End Try
                txtEvrakTipi.Text = RECORD("EVRAKTIPI")
                txtBelgeTarihi.Text = RECORD("BELGETARIHI")
                txtBelgeSeri.Text = RECORD("BELGESERI")
                txtBelgeNo.Text = RECORD("BELGESERINO")
                txtParaBirimi.Text = RECORD("PARABIRIMI")
                txtCariKodu.Text = RECORD("CARIKODU")
                txtCariAdi.Text = RECORD("CARIADI")
                txtSube.Text = RECORD("SUBE")
                txtPersonelAdi.Text = RECORD("PERSONEL")
                txtOK1.Text = RECORD("OK1")
                txtOK2.Text = RECORD("OK2")
                txtOK3.Text = RECORD("OK3")
                txtKurORJ.Text = RECORD("BELGEKURU")
                txtIslemTipi.Text = RECORD("ISLEMTIPI")

                ' Both sub-document fields share one Try. If ALTBELGENO can't be assigned,
                ' ALTBELGETARIHI is skipped as well.
                Try
                    txtIrsaliyeNo.Text = RECORD("ALTBELGENO")
                    txtIrsaliyeTarihi.Text = RECORD("ALTBELGETARIHI")
                Catch ex As Exception

                End Try

                ' ToString turns a NULL description into an empty string, so this field cannot
                ' fail on NULL the way the plain assignments around it can.
                TXT_ALTACIKLAMA.Text = RECORD("ACIKLAMA1").ToString
                ' The bottom expense, discount rate and discount amount are assigned directly. A
                ' NULL here ends the header load like the unguarded fields above.
                txtAltMasraf.Text = RECORD("MASRAF")
                txtAltIskOran.Text = RECORD("ALTISKORAN")
                txtAltIskTutar.Text = RECORD("ALTISKTUTAR")

                ' The stored totals are shown as saved. FaturaToplamlariDuzelt runs at the end of
                ' this method, after the lines are refreshed.
                txtAnaToplam.Text = RECORD("TOPLAM")
                TxtToplamIskonto.Text = RECORD("TOPLAMISKONTO")
                txtAraToplam.Text = RECORD("ARATOPLAM")
                txtToplamKDV.Text = RECORD("TOPLAMKDV")
                txtGenelToplam.Text = RECORD("GENELTOPLAM")

                Try
                    ' Each optional header field has its own Try. A missing column or a value that
                    ' can't be converted leaves only that member at its previous value.
                    BELGEKILITLI = RECORD("KILIT")
                Catch ex As Exception

                End Try

                Try
                    ALTBELGEIND = RECORD("ALTBELGEIND")
                Catch ex As Exception

                End Try

                Try
                    ALTBELGENO = RECORD("ALTBELGENO")
                Catch ex As Exception

                End Try


                Try
                    ' The sub-document date is kept as text via DateTime.ToString, so its format
                    ' follows the current culture.
                    ALTBELGETARIHI = Convert.ToDateTime(RECORD("ALTBELGETARIHI")).ToString
                Catch ex As Exception

                End Try

                Try
                    ALTBELGETIPI = RECORD("ALTBELGETIPI")
                Catch ex As Exception

                End Try


                Try
                    YAZDIRILDI = RECORD("YAZDIRILDI")
                Catch ex As Exception

                End Try


            End While
            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try


        '**************varsa eski irsaliyenin kilitlenmesi************************************
        If ALTBELGETIPI = "" Then

        Else
            ' Any non-empty ALTBELGETIPI disables the line grid, currency, branch, rate, cash box,
            ' bottom discount and the select-all menu. Only the header read above sets
            ' ALTBELGETIPI in this method.
            GroupControl3.Enabled = False
            FATURAGRIDCONTROL.Enabled = False
            txtEvrakTipi.Enabled = False
            txtParaBirimi.Enabled = False
            txtSube.Enabled = False
            txtKurORJ.Enabled = False
            txtKasa.Enabled = False
            txtAltIskTutar.Enabled = False
            TümSatırlarıSeçToolStripMenuItem.Enabled = False
        End If

        '*******************cari bilgileri alınıyor**************************************
        Try
            baglanti.Open()
            Dim komut As OleDb.OleDbCommand
            ' The account is looked up by CARIIND.Text, as set by the header read or by ShowBelge.
            ' Its code and name overwrite the values the header put in txtCariKodu and txtCariAdi.
            komut = New OleDb.OleDbCommand("SELECT * FROM TBLCARI WHERE IND = ?", baglanti)
            komut.Parameters.AddWithValue("IND", CARIIND.Text)
            Dim RECORD As OleDb.OleDbDataReader = komut.ExecuteReader()
            While RECORD.Read
                txtCariKodu.Text = RECORD("FIRMAKODU")
                txtCariAdi.Text = RECORD("FIRMAUNVANI")
                ' The account's three discount rates are copied into CARIISK1 to CARIISK3.
                CARIISK1.Text = RECORD("ISK1")
                CARIISK2.Text = RECORD("ISK2")
                CARIISK3.Text = RECORD("ISK3")
            End While

            baglanti.Close()

        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show(ex.Message)
        End Try

        '***********İlk açılışta bilgiler kilitlenir...***********
        If BELGEKILITLI = "True" Then
            ' The lock branch runs only when BELGEKILITLI compares equal to "True". Besides
            ' disabling editing, it makes lblBelgeKilit visible, and ShowBelge reads that label to
            ' decide whether conversion menus appear.
            GroupControl1.Enabled = False
            GroupControl2.Enabled = False
            FATURAGRIDVIEW.OptionsBehavior.ReadOnly = True
            STOKARABUTONU()
            BelgeyiİptalEtToolStripMenuItem.Enabled = False
            FaturaKapatmaToolStripMenuItem.Enabled = False
            GörünümToolStripMenuItem.Enabled = False
            lblBelgeKilit.Visible = True
            SeçiliSatırlarıSilToolStripMenuItem1.Enabled = False
            SeçiliSatırlarıSilToolStripMenuItem.Enabled = False
            FiyatDeğiştirToolStripMenuItem.Enabled = False
            SeçiliDeğeriYayToolStripMenuItem.Enabled = False
            SeçiliDeğeriYayToolStripMenuItem1.Enabled = False
            TümSatırlarıSeçToolStripMenuItem.Enabled = False
        Else


        End If

        ' Convert.ToInt32 throws when IND.Text is not a whole number, and no handler here catches
        ' that. The three calls run after every header and account read has finished.
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
        BELGEKALEMLERIYENILE(True)
        FaturaToplamlariDuzelt()
    End Sub
    ''' <summary>
    ''' Opens a document by id and type. With _BelgeYenile the form is minimized and hidden from the
    ''' taskbar, then tmrBelgeYenile is started once loading has finished.
    ''' </summary>
    Public Sub ShowBelge(_BelgeIND As Integer, _BelgeTipi As String, Optional _CariIND As Integer = 0, Optional _BelgeYenile As Boolean = False)
        If _BelgeYenile Then
            Me.ShowInTaskbar = False
            Me.WindowState = FormWindowState.Minimized
        End If
        IND.Text = _BelgeIND
        BELGETIPISTR.Text = _BelgeTipi
        ' An account id of 0 leaves CARIIND as it was. A new document then gets its account
        ' elsewhere, and a saved one gets it from its header.
        If _CariIND = 0 Then

        Else
            CARIIND.Text = _CariIND
        End If
        ' The title must be set before YENIBELGE or ESKIBELGE, because ESKIBELGE picks its header
        ' table from Me.Text.
        Me.Text = BELGETIPISTR.Text
        ' The comparison is on text, so only exactly "0" counts as a new document.
        If IND.Text = "0" Then
            YENIBELGE()
        Else
            ESKIBELGE()
        End If

        ' Menus depend on substrings of the title. For example, a title containing "Sipariş" on an
        ' unlocked document shows both the invoice and dispatch conversions. A title containing
        ' "Fatura" shows the payment menu and leaves the conversion menus unchanged.
        If Me.Text.Contains("Fatura") Then
            ÖdemeToolStripMenuItem.Visible = True
        Else
            ÖdemeToolStripMenuItem.Visible = False
            ' This branch only sets the conversion menus to visible, never to hidden, so it relies
            ' on their starting visibility when the document is locked or of another kind.
            If lblBelgeKilit.Visible = False Then
                If Me.Text.Contains("İrsaliye") Then
                    FaturalaştırToolStripMenuItem.Visible = True
                ElseIf Me.Text.Contains("Sipariş") Then
                    FaturalaştırToolStripMenuItem.Visible = True
                    İrsaliyeleştirToolStripMenuItem.Visible = True
                ElseIf Me.Text.Contains("Teklif") Then
                    FaturalaştırToolStripMenuItem.Visible = True
                    İrsaliyeleştirToolStripMenuItem.Visible = True
                    SiparişleştirToolStripMenuItem.Visible = True
                End If
            End If
        End If
        ' The tax-type box is shown for invoices and for entry and exit slips only.
        If Me.Text.Contains("Fatura") Or
            Me.Text.Contains("Giriş Fişi") Or
            Me.Text.Contains("Çıkış Fişi") Then
            txtVergiTipi.Visible = True
        Else
            txtVergiTipi.Visible = False
        End If
        If _BelgeYenile Then
            tmrBelgeYenile.Start()
        End If


    End Sub
    ''' <summary>
    ''' Recomputes each line of a document and writes the results back to storage. The lines are
    ''' read by _BelgeIND, but the stock movement update matches on IND.Text and takes its date and
    ''' rate from txtBelgeTarihi and txtKurORJ. The form must therefore already show this same
    ''' document.
    ''' </summary>
    Public Sub TOPTANFATURAHESAPLA(_BelgeIND As Integer, _BelgeTipi As String, _BelgeTipiTablo As String, _Sube As String,
                                   _BelgeNo As String, _ParaBirimi As String, _OzelKod1 As String, _OzelKod2 As String,
                                   _OzelKod3 As String, _BelgeNotu As String)
        Dim baglanti As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim ARAISKONTO As Decimal = 0
        Dim ARAISKONTO1 As Decimal = 0
        Dim ARAISKONTO2 As Decimal = 0
        Dim ARAISKONTO3 As Decimal = 0
        Dim KALEMISKONTO As Decimal = 0
        Dim ASIL_MALIYETBIRIM As Decimal = 0
        Dim NETISKONTO As Decimal = 0
        Dim TOPLAMNETISKONTO As Decimal = 0
        Dim TOPLAMTUTAR As Decimal = 0
        Dim TOPLAMMASRAF As Decimal = 0
        Dim TOPLAMISKONTO As Decimal = 0
        Dim BROTTOFIYAT As Decimal = 0
        Dim ISKONTOFIYAT As Decimal = 0
        Dim NETFIYAT As Decimal = 0
        Dim NETTUTAR As Decimal = 0
        Dim SATIRKDV As Decimal = 0
        Dim TOPLAMKDV As Decimal = 0
        Dim ALTTOPLAM As Decimal = 0
        Dim ALTISKONTO As Decimal = 0
        Dim VERGIHARIC As Decimal = 0
        Dim ANATOPLAM As Decimal = 0
        Dim SATIRBIRIMTUTAR As Decimal = 0
        Dim SATIRTUTAR As Decimal = 0
        Dim SATIRMASRAF As Decimal = 0
        Dim BELGEKURU As Decimal = 0
        Dim SATIRMIKTAR As Decimal = 0
        Dim SATIRKDVORANI As Decimal = 0
        Dim STOKBIRIMIND As String
        Dim STOKIND As String
        Dim SATIRIND As String
        Dim CARPAN As Decimal = 1
        Dim Tablo As New DataTable
        Try
            ' The id is put into the SQL text inside quotes. If the query fails, Tablo stays an
            ' empty DataTable and the loop does nothing.
            Tablo = OleHelper.GetDataTable("SELECT * FROM TBL" & _BelgeTipiTablo & "HAREKET WHERE BELGEIND = '" & _BelgeIND & "'", "Tablo")
        Catch ex As Exception

        End Try
        Try
            ' This Try encloses the whole loop. A NULL or empty value in MIKTAR, KDV, BIRIMFIYAT,
            ' ISK1 to ISK3, TUTAR or BIRIMMIKTAR skips only that line, with a message. Update failures are
            ' caught inside, per line.
            For Each SATIR As DataRow In Tablo.Rows
                Try
                SATIRIND = SATIR("IND").ToString
                STOKBIRIMIND = SATIR("BIRIMIND").ToString
                STOKIND = SATIR("STOKIND").ToString
                ' Most fields go through ToString and then Convert.ToDecimal, which parses with
                ' the current culture, while BIRIMFIYAT is converted directly.
                SATIRMIKTAR = Convert.ToDecimal(SATIR("MIKTAR").ToString)
                SATIRKDVORANI = Convert.ToDecimal(SATIR("KDV").ToString)
                SATIRBIRIMTUTAR = Convert.ToDecimal(SATIR("BIRIMFIYAT"))
                SATIRTUTAR = Convert.ToDecimal(SATIR("TUTAR").ToString)
                CARPAN = Convert.ToDecimal(SATIR("BIRIMMIKTAR").ToString)

                ' The discounts cascade, each applying to what remains. For example, price 100
                ' with ISK1 10, ISK2 5 and ISK3 2 gives 10, then (100-10)*5/100 = 4.5, then
                ' (100-14.5)*2/100 = 1.71, so NETISKONTO = 16.21.
                ARAISKONTO1 = (SATIRBIRIMTUTAR * Convert.ToDecimal(SATIR("ISK1").ToString)) / 100
                ARAISKONTO2 = ((SATIRBIRIMTUTAR - ARAISKONTO1) * Convert.ToDecimal(SATIR("ISK2").ToString)) / 100
                ARAISKONTO = ARAISKONTO1 + ARAISKONTO2

                ARAISKONTO3 = ((SATIRBIRIMTUTAR - ARAISKONTO) * Convert.ToDecimal(SATIR("ISK3").ToString)) / 100
                NETISKONTO = ARAISKONTO1 + ARAISKONTO2 + ARAISKONTO3
                Try
                    ' The expense is a percentage of the discounted price, e.g. 83.79 * 3 / 100 =
                    ' 2.5137. A NULL or missing MASRAF makes it 0.
                    SATIRMASRAF = ((SATIRBIRIMTUTAR - NETISKONTO) * Convert.ToDecimal(SATIR("MASRAF").ToString)) / 100

                Catch ex As Exception
                    SATIRMASRAF = "0"
                End Try

                ' Continuing the example, NETFIYAT = 83.79 + 2.5137 = 86.3037. This value is also
                ' the unit cost stored for purchases.
                NETFIYAT = (SATIRBIRIMTUTAR - NETISKONTO) + SATIRMASRAF
                ASIL_MALIYETBIRIM = NETFIYAT
                NETTUTAR = NETFIYAT * SATIRMIKTAR
                ' VERGIHARIC is the net price with tax added: 86.3037 * 1.18 = 101.838366 at 18%.
                ' With quantity 2, ANATOPLAM = 203.676732 and SATIRKDV = 203.676732 * 18 / 118 =
                ' 31.069332, which equals 2 * 86.3037 * 0.18.
                VERGIHARIC = NETFIYAT * (1 + (SATIRKDVORANI / 100))
                ANATOPLAM = VERGIHARIC * SATIRMIKTAR
                SATIRKDV = (ANATOPLAM * (SATIRKDVORANI / (100 + SATIRKDVORANI)))


                TOPLAMMASRAF = TOPLAMMASRAF + SATIRMASRAF
                TOPLAMTUTAR = TOPLAMTUTAR + SATIRTUTAR
                TOPLAMISKONTO = TOPLAMISKONTO + ((NETISKONTO * SATIRMIKTAR))

                ALTISKONTO = ALTISKONTO + ((SATIRTUTAR - (NETISKONTO * SATIRMIKTAR)) + TOPLAMMASRAF)
                TOPLAMKDV = TOPLAMKDV + SATIRKDV
                ALTTOPLAM = ALTTOPLAM + (ALTISKONTO + TOPLAMKDV)

                Try
                    ' ALIS decides further down whether the quantity is written as GIREN or as
                    ' CIKAN.
                    Dim ALIS As Boolean = Belge.BelgeTipi_ALIS(_BelgeTipi)

                    ' This check needs the exact purchase titles. Purchases write the computed
                    ' cost to the line and push it to every unit of the stock. All other types
                    ' copy the line's cost from its TBLSTOKBIRIM row.
                    If Me.Text = "Alış Faturası" Or Me.Text = "Alış İrsaliyesi" Then
                        Try
                            baglanti.Open()
                            Dim komut As OleDb.OleDbCommand
                            komut = New OleDb.OleDbCommand("UPDATE TBL" & _BelgeTipiTablo & "HAREKET SET " _
                                                                   & "NETFIYAT = ?," _
                                                                   & "MALIYET = ? WHERE " _
                                                                   & "IND = ?", baglanti)
                            ' The parameters must stay in the same order as the placeholders:
                            ' NETFIYAT, MALIYET, then IND.
                            komut.Parameters.AddWithValue("NETFIYAT", NETFIYAT)
                            komut.Parameters.AddWithValue("MALIYET", ASIL_MALIYETBIRIM)
                            komut.Parameters.AddWithValue("IND", SATIRIND)
                            komut.ExecuteNonQuery()
                            baglanti.Close()

                        Catch ex As Exception
                            baglanti.Close()
                        End Try
                        Try
                            baglanti.Open()
                            Dim komut As OleDb.OleDbCommand
                            ' CARPAN here is the TBLSTOKBIRIM column, not the local variable.
                            ' Every unit row of the stock gets the line's base-unit cost times its own
                            ' multiplier, e.g. 86.3037 for multiplier 1 and 1035.6444 for
                            ' multiplier 12. A later line for the same stock overwrites an earlier
                            ' one.
                            komut = New OleDb.OleDbCommand("UPDATE TBLSTOKBIRIM SET MALIYET = ? * CARPAN WHERE STOKIND = ?", baglanti)
                            ' Dividing by the line's unit multiplier gives the base-unit cost,
                            ' e.g. 1035.6444 / 12 = 86.3037. A multiplier of 0 throws here, so the
                            ' inner Catch skips this update.
                            komut.Parameters.AddWithValue("MALIYET", ASIL_MALIYETBIRIM / CARPAN)
                            komut.Parameters.AddWithValue("STOKIND", STOKIND)
                            komut.ExecuteNonQuery()


                            baglanti.Close()

                        Catch ex As Exception
                            baglanti.Close()
                        End Try
                    Else
                        Try
                            baglanti.Open()
                            Dim komut As OleDb.OleDbCommand
                            ' The subquery takes the cost of the line's own unit row. The second
                            ' parameter fills that subquery's placeholder because of its position.
                            komut = New OleDb.OleDbCommand("UPDATE TBL" & _BelgeTipiTablo & "HAREKET SET " _
                                                                   & "NETFIYAT = ?," _
                                                                   & "MALIYET = (SELECT TOP 1 MALIYET FROM TBLSTOKBIRIM WHERE IND = ?) WHERE " _
                                                                   & "IND = ?", baglanti)
                            komut.Parameters.AddWithValue("NETFIYAT", NETFIYAT)
                            komut.Parameters.AddWithValue("BIRIMIND", STOKBIRIMIND)
                            komut.Parameters.AddWithValue("IND", SATIRIND)
                            komut.ExecuteNonQuery()
                            baglanti.Close()

                        Catch ex As Exception
                            baglanti.Close()
                        End Try

                    End If

                    ' Stock movements are updated only for these six document kinds. A matching
                    ' row needs the same document id, line id and document type, and BELGETIPI is
                    ' rewritten with the value it was matched on.
                    If Me.Text.Contains("Alış Faturası") Or
                        Me.Text.Contains("Satış Faturası") Or
                        Me.Text.Contains("Alış İrsaliyesi") Or
                        Me.Text.Contains("Satış İrsaliyesi") Or
                        Me.Text.Contains("Giriş Fişi") Or
                        Me.Text.Contains("Çıkış Fişi") Then
                        Try
                            baglanti.Open()
                            Dim komut As OleDb.OleDbCommand
                            komut = New OleDb.OleDbCommand("UPDATE TBLSTOKHAREKETLERI SET " _
                                                           & "MALIYET = ?, " _
                                                           & "SUBE = ?, " _
                                                           & "BELGENO = ?, " _
                                                           & "PARABIRIMI = ?, " _
                                                           & "OK1 = ?, " _
                                                           & "OK2 = ?, " _
                                                           & "OK3 = ?, " _
                                                           & "ACIKLAMA = ?, " _
                                                           & "TARIH = ?, " _
                                                           & "BELGETIPI = ?, " _
                                                           & "GIREN = ?, " _
                                                           & "CIKAN = ?, " _
                                                           & "BIRIMFIYAT = ?, " _
                                                           & "KUR = ? WHERE " _
                                                           & "BELGEIND = ? AND SATIRIND = ? AND  BELGETIPI = ?", baglanti)
                            komut.Parameters.AddWithValue("MALIYET", ASIL_MALIYETBIRIM)
                            ' If(x, "") stores an empty string instead of Nothing for each header
                            ' text.
                            komut.Parameters.AddWithValue("SUBE", If(_Sube, ""))
                            komut.Parameters.AddWithValue("BELGENO", If(_BelgeNo, ""))
                            komut.Parameters.AddWithValue("PARABIRIMI", If(_ParaBirimi, ""))
                            komut.Parameters.AddWithValue("OK1", If(_OzelKod1, ""))
                            komut.Parameters.AddWithValue("OK2", If(_OzelKod2, ""))
                            komut.Parameters.AddWithValue("OK3", If(_OzelKod3, ""))
                            komut.Parameters.AddWithValue("ACIKLAMA", If(_BelgeNotu, ""))
                            ' A date or rate that can't be converted throws inside this Try, so
                            ' only this line's movement update is skipped, with no message.
                            komut.Parameters.AddWithValue("TARIH", Convert.ToDateTime(txtBelgeTarihi.Text))
                            komut.Parameters.AddWithValue("BELGETIPI", _BelgeTipi)
                            ' The quantity is converted to base units, e.g. 2 boxes of 12 gives
                            ' 24. It goes to GIREN for purchases and CIKAN otherwise, and the
                            ' other column is set to "0".
                            If ALIS = True Then
                                komut.Parameters.AddWithValue("GIREN", SATIRMIKTAR * CARPAN)
                                komut.Parameters.AddWithValue("CIKAN", "0")
                            ElseIf ALIS = False Then
                                komut.Parameters.AddWithValue("GIREN", "0")
                                komut.Parameters.AddWithValue("CIKAN", SATIRMIKTAR * CARPAN)
                            End If

                            komut.Parameters.AddWithValue("BIRIMFIYAT", SATIRBIRIMTUTAR)
                            komut.Parameters.AddWithValue("KUR", Convert.ToDecimal(txtKurORJ.Text))
                            komut.Parameters.AddWithValue("BELGEIND", IND.Text)
                            komut.Parameters.AddWithValue("SATIRIND", SATIRIND)
                            ' The name BELGETIPI2 only labels the parameter. It fills the third
                            ' WHERE placeholder with the same type passed at 506.
                            komut.Parameters.AddWithValue("BELGETIPI2", If(_BelgeTipi, ""))
                            komut.ExecuteNonQuery()
                            baglanti.Close()

                        Catch ex As Exception
                            baglanti.Close()
                        End Try
                    End If

                Catch ex As Exception
                End Try

                Catch ex As Exception
                    ' This message comes from a failed field conversion on one line. The loop then
                    ' moves on to the next row, and lines already written stay written.
                    MessageBox.Show(ex.Message)
                End Try
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class
