' Recalculates an edited document line in the grid and writes it back to the database. When a
' watched column changes, the handler first fills TUTAR and range-checks quantity, discounts and
' VAT on the focused row. It then reads the row into local values, computes the net price, line
' totals, footer discount and VAT, and writes them into the row. Next it updates the line's table
' row, then the matching stock movement row for stock-moving document types, then the unit
' purchase price and cost for incoming types, reusing one connection object. HESAPLA is called
' with the document IND and form caption on every path, including the early exits.
Imports System.Data.Sql
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports No_ControlSpace
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Design
Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs after any cell edit in the line grid. All reads below use the focused row, while most
    ''' writes use e.RowHandle, so both refer to the same line only when the edited row is the
    ''' focused one.
    ''' </summary>
    Private Sub FATURAGRIDVIEW_CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles FATURAGRIDVIEW.CellValueChanged
        ' The filter mixes column Name checks with FieldName checks for the last three columns. An
        ' edit to any other column skips all recalculation and database work and goes straight to
        ' HESAPLA at the end.
        If e.Column.Name = "colIND" Or e.Column.Name = "colKDV" Or e.Column.Name = "colMIKTAR" Or e.Column.Name = "colISK1" Or e.Column.Name = "colISK2" Or e.Column.Name = "colISK3" Or e.Column.Name = "colBIRIMFIYAT" Or e.Column.Name = "colTUTAR" Or e.Column.Name = "colBARKOD" Or e.Column.Name = "colMALINCINSI" Or e.Column.Name = "colSTOKKODU" Or e.Column.Name = "colACIKLAMA" Or e.Column.FieldName = "BIRIMMIKTAR" Or e.Column.FieldName = "TASIMASEKLI" Or e.Column.FieldName = "TESLIMSARTI" Then
            Try
                Dim Miktar As Decimal = 0
                Dim BirimFiyat As Decimal = 0
                Dim Tutar As Decimal = 0

                ' If TUTAR itself was edited, the typed amount is kept; otherwise it is recomputed
                ' as MIKTAR × BIRIMFIYAT, e.g. 3 × 12.50 = 37.50. An empty BIRIMFIYAT counts as 0,
                ' so TUTAR becomes 0. A non-numeric MIKTAR throws, and the empty Catch leaves
                ' TUTAR as it was.
                If e.Column.Name <> "colTUTAR" Then
                    Miktar = Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("MIKTAR").ToString) 'Sütun Belirtilmesi Zorunlu
                    If FATURAGRIDVIEW.GetFocusedRowCellValue("BIRIMFIYAT").ToString = "" Then

                    Else
                        BirimFiyat = Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("BIRIMFIYAT").ToString)
                    End If
                    Tutar = Miktar * BirimFiyat
                    FATURAGRIDVIEW.SetFocusedRowCellValue("TUTAR", Tutar)
                End If
            Catch ex As Exception
            End Try

            Try
                ' The quantity check runs only when some other column was edited. When MIKTAR
                ' itself is the edited column, the check is skipped and its value passes through
                ' unchanged.
                Dim geciciMiktar As Decimal = 1
                If e.Column.Name <> "colMIKTAR" Then
                    geciciMiktar = Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("MIKTAR").ToString)
                    ' A zero or negative quantity is reset to 1 before the warning is shown. A
                    ' value that cannot be converted throws, and the Catch ignores it.
                    If geciciMiktar <= 0 Then
                        FATURAGRIDVIEW.SetFocusedRowCellValue("MIKTAR", 1)
                        MessageBox.Show("Miktar Alanına '0' veya '0' dan Küçük Değer Giremezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Catch ex As Exception
            End Try

            Try
                ' The same pattern repeats for ISK1, ISK2, ISK3 and KDV: each is checked only when
                ' a different column was edited. A value below 0 or above 100 is reset to 0, and
                ' both 0 and 100 themselves are accepted.
                If e.Column.Name <> "colISK1" Then
                    If Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("ISK1").ToString) < 0 Or Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("ISK1").ToString) > 100 Then
                        FATURAGRIDVIEW.SetFocusedRowCellValue("ISK1", 0)
                        MessageBox.Show("İskonto Alanına 0 dan Küçük 100 den Büyük Değer Giremezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Catch ex As Exception
            End Try

            Try
                If e.Column.Name <> "colISK2" Then
                    If Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("ISK2").ToString) < 0 Or Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("ISK2").ToString) > 100 Then
                        FATURAGRIDVIEW.SetFocusedRowCellValue("ISK2", 0)
                        MessageBox.Show("İskonto Alanına 0 dan Küçük 100 den Büyük Değer Giremezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Catch ex As Exception
            End Try

            Try
                If e.Column.Name <> "colISK3" Then
                    If Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("ISK3").ToString) < 0 Or Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("ISK3").ToString) > 100 Then
                        FATURAGRIDVIEW.SetFocusedRowCellValue("ISK3", 0)
                        MessageBox.Show("İskonto Alanına 0 dan Küçük 100 den Büyük Değer Giremezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Catch ex As Exception
            End Try

            Try
                ' Resetting KDV to 0 here means the VAT amounts computed further down become 0 for
                ' this line.
                If e.Column.Name <> "colKDV" Then
                    If Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("KDV").ToString) < 0 Or Convert.ToDecimal(FATURAGRIDVIEW.GetFocusedRowCellValue("KDV").ToString) > 100 Then
                        FATURAGRIDVIEW.SetFocusedRowCellValue("KDV", 0)
                        MessageBox.Show("KDV Oranı Alanına 0 dan Küçük 100 den Büyük Değer Giremezsiniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If
            Catch ex As Exception
            End Try

            ' These working values start at 0, so any step that fails leaves zeros to be written
            ' into the grid. ValBirimMiktar starts at 1 so that multiplying or dividing by it is
            ' neutral when BIRIMMIKTAR cannot be read.
            Dim ValMiktar As Decimal = 0
            Dim ValKDV As Decimal = 0
            Dim ValISK1 As Decimal = 0
            Dim ValISK2 As Decimal = 0
            Dim ValISK3 As Decimal = 0
            Dim ValBirimFiyat As Decimal = 0
            Dim ValTUTAR As Decimal = 0
            Dim ValBirimMiktar As Decimal = 1
            Dim ValOPSIYON As Decimal = 0
            Dim ValALISFIYATI As Decimal = 0
            Dim ValSF1 As Decimal = 0
            Dim ValSF2 As Decimal = 0
            Dim ValSF3 As Decimal = 0
            Dim ValMasraf As Decimal = 0
            Dim ValTOPISK As Decimal = 0
            Dim ValTOPISKYUZDE As Decimal = 0
            Dim ValTOPISKTL As Decimal = 0
            Dim ValNETFIYAT As Decimal = 0
            Dim ValENTUTAR As Decimal = 0
            Dim ValENGERCEKTOPLAM As Decimal = 0
            Dim ValALTISKTUTAR As Decimal = 0
            Dim ValALTISKORAN As Decimal = 0
            Dim ValKDVTUTAR As Decimal = 0
            Dim ValKDVDAHILTUTAR As Decimal = 0
            Dim ValTOPLAM As Decimal = 0
            Dim ValMALIYET As Decimal = 0
            Dim ValTeslimSarti As String = ""
            Dim ValTasimaSekli As String = ""
            ' The string locals are always assigned inside the Try below before any database step
            ' uses them, because any earlier failure leaves through the outer Catch.
            Dim SatirIND As String
            Dim STOKIND As String
            Dim BIRIMIND As String
            Dim BARKOD As String
            Dim ACIKLAMA As String
            Dim MALINCINSI As String
            Dim STOKKODU As String
            Dim BIRIM As String
            Try

                ' ToString on an empty cell value throws, which also lands in the outer Catch, so
                ' a row without IND or STOKIND is never written.
                SatirIND = FATURAGRIDVIEW.GetFocusedRowCellValue("IND").ToString
                STOKIND = FATURAGRIDVIEW.GetFocusedRowCellValue("STOKIND").ToString
                ' These assignments convert strings to Decimal implicitly. An empty or non-numeric
                ' cell throws and jumps to the outer Catch, which skips all later calculations and
                ' grid writes. The row, stock movement and price updates below are then skipped.
                ValOPSIYON = FATURAGRIDVIEW.GetFocusedRowCellValue("OPSIYON").ToString
                BIRIMIND = FATURAGRIDVIEW.GetFocusedRowCellValue("BIRIMIND").ToString
                BARKOD = FATURAGRIDVIEW.GetFocusedRowCellValue("BARKOD").ToString
                ACIKLAMA = FATURAGRIDVIEW.GetFocusedRowCellValue("ACIKLAMA").ToString
                MALINCINSI = FATURAGRIDVIEW.GetFocusedRowCellValue("MALINCINSI").ToString
                STOKKODU = FATURAGRIDVIEW.GetFocusedRowCellValue("STOKKODU").ToString
                BIRIM = FATURAGRIDVIEW.GetFocusedRowCellValue("BIRIM").ToString
                ValKDV = FATURAGRIDVIEW.GetFocusedRowCellValue("KDV").ToString
                ValISK1 = FATURAGRIDVIEW.GetFocusedRowCellValue("ISK1").ToString
                ValISK2 = FATURAGRIDVIEW.GetFocusedRowCellValue("ISK2").ToString
                ValISK3 = FATURAGRIDVIEW.GetFocusedRowCellValue("ISK3").ToString
                ValALISFIYATI = FATURAGRIDVIEW.GetFocusedRowCellValue("ALISFIYATI").ToString
                ValBirimFiyat = FATURAGRIDVIEW.GetFocusedRowCellValue("BIRIMFIYAT").ToString
                ValTUTAR = FATURAGRIDVIEW.GetFocusedRowCellValue("TUTAR").ToString
                ValMiktar = FATURAGRIDVIEW.GetFocusedRowCellValue("MIKTAR").ToString
                ValSF1 = FATURAGRIDVIEW.GetFocusedRowCellValue("SF1").ToString
                ValSF2 = FATURAGRIDVIEW.GetFocusedRowCellValue("SF2").ToString
                ValSF3 = FATURAGRIDVIEW.GetFocusedRowCellValue("SF3").ToString
                ValMasraf = FATURAGRIDVIEW.GetFocusedRowCellValue("MASRAF").ToString
                ' These three columns are read in their own Try blocks, so a missing column does
                ' not abort the row. BIRIMMIKTAR falls back to 1, and the two text fields stay
                ' empty.
                Try
                    ValBirimMiktar = FATURAGRIDVIEW.GetFocusedRowCellValue("BIRIMMIKTAR").ToString
                Catch ex As Exception
                    ValBirimMiktar = 1
                End Try
                Try
                    ValTeslimSarti = FATURAGRIDVIEW.GetFocusedRowCellValue("TESLIMSARTI").ToString
                Catch ex As Exception
                End Try
                Try
                    ValTasimaSekli = FATURAGRIDVIEW.GetFocusedRowCellValue("TASIMASEKLI").ToString
                Catch ex As Exception
                End Try


                Try
                    ' The ValISKnn copies first hold the percentages and are then overwritten with
                    ' per-unit amounts. ValISK1 to ValISK3 keep the percentages, and those are
                    ' what get saved.
                    Dim ValISK11 As Decimal = ValISK1
                    Dim ValISK22 As Decimal = ValISK2
                    Dim ValISK33 As Decimal = ValISK3
                    Dim ValMasrafTL As Decimal = 0

                    ' The discounts cascade, each applied to the price left after the earlier
                    ' ones. For BIRIMFIYAT 100 with 10, 5 and 2 percent: 10, then 90 × 5% = 4.5,
                    ' then 85.5 × 2% = 1.71. The total is 16.21, which leaves 83.79.
                    ValISK11 = (ValBirimFiyat * ValISK11) / 100
                    ValISK22 = ((ValBirimFiyat - ValISK11) * ValISK22) / 100
                    ValISK33 = ((ValBirimFiyat - (ValISK11 + ValISK22)) * ValISK33) / 100

                    ValTOPISKTL = ValISK11 + ValISK22 + ValISK33
                    Try
                        ' MASRAF is a percentage of the discounted price and is added back.
                        ' Continuing the example, 3 percent of 83.79 is 2.5137, so NETFIYAT is
                        ' 86.3037. ValMasrafTL holds the amount, while ValMasraf keeps the
                        ' percentage, which is what gets saved to MASRAF.
                        ValMasrafTL = ((ValBirimFiyat - ValTOPISKTL) * ValMasraf) / 100
                    Catch ex As Exception
                        ValMasrafTL = 0
                    End Try
                    ' MALIYET is taken as this per-unit net price. ENTUTAR multiplies the net
                    ' price by MIKTAR only, without BIRIMMIKTAR, e.g. 86.3037 × 3 = 258.9111.
                    ValNETFIYAT = ValBirimFiyat - ValTOPISKTL + ValMasrafTL
                    ValMALIYET = ValNETFIYAT
                    ValENTUTAR = ValNETFIYAT * ValMiktar
                Catch ex As Exception
                End Try
                Try
                    ' Each grid write sits in its own Try, so one failing column does not stop the
                    ' later writes.
                    FATURAGRIDVIEW.SetRowCellValue(e.RowHandle, "NETFIYAT", ValNETFIYAT)
                Catch ex As Exception
                End Try


                Try
                    ' ValTOPLAM is the line total after line discounts and expense, before the
                    ' footer discount.
                    ValTOPLAM = ValENTUTAR
                    FATURAGRIDVIEW.SetRowCellValue(e.RowHandle, "GERCEKTOPLAM", ValENTUTAR) 'Genel Toplam
                Catch ex As Exception
                End Try
                Try
                    ' The document-wide footer discount rate from txtAltIskOran is applied to this
                    ' line, e.g. 258.9111 × 5 / 100 ≈ 12.9456. Non-numeric text jumps to the
                    ' Catch, so both footer values stay 0 and nothing is subtracted below.
                    ValALTISKORAN = Convert.ToDecimal(txtAltIskOran.Text) 'Alt İsk Oranını Alma
                    ValALTISKTUTAR = (ValTOPLAM * ValALTISKORAN) / 100  '%alt İsk Oran TL Hesaplama
                    FATURAGRIDVIEW.SetRowCellValue(e.RowHandle, "ALTISKORAN", ValALTISKORAN) 'Alt İsk Oranını Yazma
                    FATURAGRIDVIEW.SetRowCellValue(e.RowHandle, "ALTISKTUTAR", ValALTISKTUTAR) 'Alt İsk Tutarını Yazma
                Catch ex As Exception
                End Try


                Try
                    ' For Toptan the discounted total is used directly as the pre-VAT base. For
                    ' Perakende it is treated as VAT-inclusive and the VAT is divided out, e.g.
                    ' 118 with KDV 18 gives 118 / 1.18 = 100. Any other value of txtIslemTipi
                    ' leaves the base at 0.
                    If txtIslemTipi.Text = "Toptan" Then
                        ValENGERCEKTOPLAM = ValTOPLAM - ValALTISKTUTAR 'Alt İskonto Hesaplandıktan Sonraki KDV Hariç Tutar
                    ElseIf txtIslemTipi.Text = "Perakende" Then
                        ValENGERCEKTOPLAM = (ValTOPLAM - ValALTISKTUTAR) / ((ValKDV / 100) + 1)
                    End If
                    FATURAGRIDVIEW.SetRowCellValue(e.RowHandle, "ENGERCEKTOPLAM", ValENGERCEKTOPLAM)
                Catch ex As Exception
                End Try
                Try
                    ' VAT is taken on the base, e.g. 100 × 18 / 100 = 18, and the VAT-inclusive
                    ' total becomes 118.
                    ValKDVTUTAR = (ValENGERCEKTOPLAM * ValKDV) / 100 '%KDV Hesaplama
                    FATURAGRIDVIEW.SetRowCellValue(e.RowHandle, "KDVTUTAR", ValKDVTUTAR) 'KDV Tutarını Yazma
                Catch ex As Exception
                End Try
                Try
                    ValKDVDAHILTUTAR = ValKDVTUTAR + ValENGERCEKTOPLAM
                    FATURAGRIDVIEW.SetRowCellValue(e.RowHandle, "KDVDAHILTUTAR", ValKDVDAHILTUTAR) 'KDV Dahil Tutarı Yazma
                Catch ex As Exception
                End Try
            Catch ex As Exception
                ' Reached when a row value cannot be read or converted. Document totals are
                ' recalculated and the handler leaves without touching the database.
                HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
                Exit Sub
            End Try

            ' One connection is opened and closed separately for each step, with no transaction.
            ' A failed row update shows its message and stops before the later steps. Their
            ' failures are swallowed, so the row can be saved while the stock movement or the
            ' price update fails.
            Dim FaturaSatirGuncelle As OleDbConnection = New OleDbConnection("File Name = " + OleHelper.UDLFile + "")
            Try
                FaturaSatirGuncelle.Open()
                ' The table name comes from Belge.BelgeTipi_TABLO applied to the form caption, so
                ' the caption selects which line table is updated. OleDb binds parameters by
                ' position, not by name, so the AddWithValue calls must stay in the same order as
                ' the ? marks. EDTDATE is set by the server.
                Dim FaturaSatirGuncelleKomut As OleDbCommand = New OleDbCommand("UPDATE TBL" + Belge.BelgeTipi_TABLO(Me.Text) + "HAREKET SET TESLIMSARTI = ?,TASIMASEKLI = ?,BARKOD = ?, STOKKODU = ?, MALINCINSI = ?, ACIKLAMA = ?, KDV = ?, MIKTAR = ?, BIRIMFIYAT = ?, TUTAR = ?, ISK1 = ?, ISK2 = ?,ISK3 = ?, OPSIYON = ?, ALISFIYATI = ?, SF1 = ?, SF2 = ?, SF3 = ?, EDTDATE = GETDATE(), EDTUSER = ?, BIRIM = ?, BIRIMIND = ?, MASRAF = ?,BIRIMMIKTAR = ?, GERCEKTOPLAM = ?, NETFIYAT = ? WHERE IND = ?", FaturaSatirGuncelle)
                ' If(x, "") sends an empty string in place of Nothing.
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("TESLIMSARTI", If(ValTeslimSarti, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("TASIMASEKLI", If(ValTasimaSekli, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("BARKOD", If(BARKOD, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("STOKKODU", If(STOKKODU, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("MALINCINSI", If(MALINCINSI, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("ACIKLAMA", If(ACIKLAMA, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("KDV", ValKDV)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("MIKTAR", ValMiktar)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("BIRIMFIYAT", ValBirimFiyat)
                ' TUTAR is saved from the value read back out of the grid, which reflects the
                ' recalculation made at the start of this handler.
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("TUTAR", ValTUTAR)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("ISK1", ValISK1)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("ISK2", ValISK2)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("ISK3", ValISK3)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("OPSIYON", ValOPSIYON)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("ALISFIYATI", ValALISFIYATI)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("SF1", ValSF1)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("SF2", ValSF2)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("SF3", ValSF3)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("EDTUSER", If(OleHelper.UserName, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("BIRIM", If(BIRIM, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("BIRIMIND", If(BIRIMIND, ""))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("MASRAF", ValMasraf)
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("BIRIMMIKTAR", ValBirimMiktar)
                ' The grid keeps GERCEKTOPLAM in document currency, but the table stores it
                ' divided by the rate in txtKurORJ. An empty or zero rate throws here, so the
                ' Catch skips the whole row update and the steps after it.
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("GERCEKTOPLAM", ValTOPLAM / Convert.ToDecimal(txtKurORJ.Text))
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("NETFIYAT", ValNETFIYAT)
                ' The row is matched on the line's own IND from the grid.
                FaturaSatirGuncelleKomut.Parameters.AddWithValue("IND", If(SatirIND, ""))
                FaturaSatirGuncelleKomut.ExecuteNonQuery()
                FaturaSatirGuncelle.Close()
            Catch ex As Exception
                FaturaSatirGuncelle.Close()
                ' On failure the message is shown, totals are recalculated, and the handler exits,
                ' so neither the stock movement nor the purchase price is updated.
                MessageBox.Show(ex.Message)
                HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
                Exit Sub
            End Try
            ' This check uses Contains on the caption, so any caption containing one of these six
            ' type names updates the stock movement. The price update below uses exact equality
            ' instead.
            If (Me.Text.Contains("Alış Faturası") Or Me.Text.Contains("Satış Faturası") Or Me.Text.Contains("Alış İrsaliyesi") Or Me.Text.Contains("Satış İrsaliyesi") Or Me.Text.Contains("Giriş Fişi") Or Me.Text.Contains("Çıkış Fişi")) Then
                Try
                    FaturaSatirGuncelle.Open()
                    ' BELGETIPI appears both in SET and in WHERE. Because binding is by position,
                    ' it is supplied twice, the second time as BELGETIPI2. The movement row is
                    ' found by document IND, line IND and type.
                    Dim StokHareketiGuncelleKomut As OleDbCommand = New OleDbCommand("UPDATE TBLSTOKHAREKETLERI SET MALIYET = ?, SUBE = ?, BELGENO = ?, PARABIRIMI = ?, OK1 = ?, OK2 = ?, OK3 = ?, ACIKLAMA = ?, TARIH = ?, BELGETIPI = ?, GIREN = ?, CIKAN = ?, BIRIMFIYAT = ?, KUR = ? WHERE BELGEIND = ? AND SATIRIND = ? AND  BELGETIPI = ?", FaturaSatirGuncelle)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("MALIYET", ValMALIYET)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("SUBE", txtSube.Text)
                    ' The document number is stored as series and number concatenated with no
                    ' separator.
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("BELGENO", txtBelgeSeri.Text + txtBelgeNo.Text)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("PARABIRIMI", txtParaBirimi.Text)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("OK1", txtOK1.Text)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("OK2", txtOK2.Text)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("OK3", txtOK3.Text)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("ACIKLAMA", TXT_ALTACIKLAMA.Text)
                    ' The date text is parsed with the current culture. A parse failure goes to
                    ' the Catch, which closes the connection without a message.
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("TARIH", Convert.ToDateTime(txtBelgeTarihi.Text))
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("BELGETIPI", Me.Text)
                    ' The stock quantity is in base units, MIKTAR × BIRIMMIKTAR, e.g. 3 boxes of
                    ' 12 gives 36. It goes into GIREN for purchase-type documents and into CIKAN
                    ' otherwise, and the other column is set to "0".
                    If Belge.BelgeTipi_ALIS(Me.Text) = True Then
                        StokHareketiGuncelleKomut.Parameters.AddWithValue("GIREN", ValMiktar * ValBirimMiktar)
                        StokHareketiGuncelleKomut.Parameters.AddWithValue("CIKAN", "0")
                    ElseIf Belge.BelgeTipi_ALIS(Me.Text) = False Then
                        StokHareketiGuncelleKomut.Parameters.AddWithValue("GIREN", "0")
                        StokHareketiGuncelleKomut.Parameters.AddWithValue("CIKAN", ValMiktar * ValBirimMiktar)
                    End If
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("BIRIMFIYAT", ValBirimFiyat)
                    ' The exchange rate from txtKurORJ is stored as-is. An empty or non-numeric
                    ' rate throws, and the movement update is skipped silently.
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("KUR", Convert.ToDecimal(txtKurORJ.Text))
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("BELGEIND", IND.Text)
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("SATIRIND", If(SatirIND, ""))
                    StokHareketiGuncelleKomut.Parameters.AddWithValue("BELGETIPI2", Me.Text)
                    StokHareketiGuncelleKomut.ExecuteNonQuery()
                    FaturaSatirGuncelle.Close()
                Catch ex As Exception
                    FaturaSatirGuncelle.Close()
                End Try
            End If
            ' Only these three exact captions update purchase prices. Every TBLSTOKBIRIM row of
            ' the stock is updated, each scaled by its own CARPAN. The price per base unit is
            ' BIRIMFIYAT / BIRIMMIKTAR × rate, e.g. 120 / 12 × 1 = 10, so a unit row with CARPAN 6
            ' gets 60.
            If Me.Text = "Alış Faturası" Or Me.Text = "Alış İrsaliyesi" Or Me.Text = "Giriş Fişi" Then
                If txtIslemTipi.Text = "Toptan" Then
                    Try
                        FaturaSatirGuncelle.Open()
                        Dim AlisFiyatiniGuncelleKomut As OleDbCommand = New OleDbCommand("UPDATE TBLSTOKBIRIM SET ALISFIYATI = ? * CARPAN, MALIYET = ? WHERE STOKIND = ?", FaturaSatirGuncelle)
                        ' A BIRIMMIKTAR of 0 makes this division throw. The Catch then closes the
                        ' connection and leaves the prices unchanged.
                        AlisFiyatiniGuncelleKomut.Parameters.AddWithValue("ALISFIYATI", (ValBirimFiyat / ValBirimMiktar) * Convert.ToDecimal(txtKurORJ.Text))
                        AlisFiyatiniGuncelleKomut.Parameters.AddWithValue("MALIYET", ValMALIYET)
                        AlisFiyatiniGuncelleKomut.Parameters.AddWithValue("STOKIND", If(STOKIND, ""))
                        AlisFiyatiniGuncelleKomut.ExecuteNonQuery()
                        FaturaSatirGuncelle.Close()
                    Catch ex As Exception
                        FaturaSatirGuncelle.Close()
                    End Try
                ElseIf txtIslemTipi.Text = "Perakende" Then
                    Try
                        FaturaSatirGuncelle.Open()
                        Dim AlisFiyatiniGuncelleKomut As OleDbCommand = New OleDbCommand("UPDATE TBLSTOKBIRIM SET ALISFIYATI = ? * CARPAN, MALIYET = ? WHERE STOKIND = ?", FaturaSatirGuncelle)
                        ' For Perakende the per-base-unit price also has VAT removed, e.g. 10 /
                        ' 1.18 ≈ 8.4746, before CARPAN is applied. MALIYET is stored unchanged in
                        ' both branches.
                        AlisFiyatiniGuncelleKomut.Parameters.AddWithValue("ALISFIYATI", (((ValBirimFiyat / ValBirimMiktar) * Convert.ToDecimal(txtKurORJ.Text)) / ((ValKDV / 100) + 1)))
                        AlisFiyatiniGuncelleKomut.Parameters.AddWithValue("MALIYET", ValMALIYET)
                        AlisFiyatiniGuncelleKomut.Parameters.AddWithValue("STOKIND", If(STOKIND, ""))
                        AlisFiyatiniGuncelleKomut.ExecuteNonQuery()
                        FaturaSatirGuncelle.Close()
                    Catch ex As Exception
                        FaturaSatirGuncelle.Close()
                    End Try
                End If
            End If

        End If
        ' Document totals are recalculated after every grid edit, including edits to columns
        ' outside the filter above.
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
    End Sub
    
End Class
