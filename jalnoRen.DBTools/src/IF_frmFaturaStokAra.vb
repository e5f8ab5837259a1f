' Runs a stock-search dialog for a document. It loads active stock units into a DevExpress grid
' and, from the user's choice, either hands one stock back through public fields or writes
' document lines and stock movements to the database. The search methods (by barcode, by code, by
' name, or the full list) all fill the grid with the same grouped query, and each calls STOKEKLE
' on its own when exactly one row results. STOKEKLE reads the document header once, then for each
' selected row computes prices and inserts a line into the document's HAREKET table. For the six
' document types it matches, it also inserts a TBLSTOKHAREKETLERI row linked to that line's new
' identity. Other buttons and keys open the stock card, inventory and price-analysis dialogs, and
' refresh the list when those report OK.
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class IF_frmFaturaStokAra
    ''' <summary>
    ''' The five Secilen fields are filled only in the "E-Dönüşüm Stok Kart Seç" branch of STOKEKLE,
    ''' for the caller to read after the dialog closes; in every other mode they keep their initial
    ''' values.
    ''' </summary>
    Public SecilenStokIND As Integer = 0
    Public SecilenBirimIND As Integer = 0
    Public SecilenStokKodu As String = ""
    Public SecilenStokAdi As String = ""
    Public SecilenBarkod As String = ""
    Dim sql As String
    Dim sql2 As String

    ''' <summary>
    ''' The "File Name =" keyword makes the OleDb provider read its connection settings from the
    ''' .udl file path in OleHelper.UDLFile. The connection is returned closed, and callers open and
    ''' close it around each command.
    ''' </summary>
    Private Shared Function GetCn() As System.Data.OleDb.OleDbConnection
        Dim _cn As New System.Data.OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim _cmd As New System.Data.OleDb.OleDbCommand
        Return _cn
    End Function

    ''' <summary>
    ''' Has two modes chosen by BELGETIPI.Text. "E-Dönüşüm Stok Kart Seç" only records the first
    ''' selected row and closes the form without writing anything. Every other value writes one
    ''' document line per selected grid row and, for stock-moving types, one stock movement per
    ''' line.
    ''' </summary>
    Private Sub STOKEKLE()
        If BELGETIPI.Text = "E-Dönüşüm Stok Kart Seç" Then
            Try
                ' Multi-select is switched off before the selection is read, so only the first
                ' selected row index is used below.
                STOKARAGRIDVIEW.OptionsSelection.MultiSelect = False
                STOKARAGRIDVIEW.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
                Dim index() As Integer
                index = STOKARAGRIDVIEW.GetSelectedRows
                ' If no row is selected, index(0) throws IndexOutOfRangeException. The catch then
                ' shows the warning and the form stays open.
                SecilenStokIND = Convert.ToInt32(STOKARAGRIDVIEW.GetRowCellValue(index(0), "STOKIND").ToString.Trim)
                SecilenBirimIND = Convert.ToInt32(STOKARAGRIDVIEW.GetRowCellValue(index(0), "BIRIMIND").ToString.Trim)
                SecilenStokKodu = STOKARAGRIDVIEW.GetRowCellValue(index(0), "STOKKODU").ToString
                SecilenStokAdi = STOKARAGRIDVIEW.GetRowCellValue(index(0), "MALINCINSI").ToString
                SecilenBarkod = STOKARAGRIDVIEW.GetRowCellValue(index(0), "BARKOD").ToString
                DialogResult = DialogResult.OK
                Me.Close()
            Catch ex As Exception
                MessageBox.Show("Stok Kart Seçmeden Belge Oluşturamazsınız!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Else
            Try
                ' One connection serves the whole loop and is opened and closed around each
                ' insert, so a failed row does not leave it open for the next row.
                Dim cn As OleDbConnection = GetCn()

                Try
                    Dim dt As New DataTable
                    ' The table name is "TBL" + Belge.BelgeTipi_TABLO(BELGETIPI.Text) + "BASLIK",
                    ' and the HAREKET insert below uses the same infix. BELGEIND is compared as a
                    ' quoted string with its apostrophes doubled.
                    dt = OleHelper.GetDataTable("SELECT TOP 1 * FROM TBL" & Belge.BelgeTipi_TABLO(BELGETIPI.Text) & "BASLIK WHERE IND = '" & Replace(BELGEIND.Text, "'", "''") & "'", "Tablo")

                    ' These header values are read once and reused for every stock movement row.
                    ' If the query returns no row, the loop does not run and they stay unassigned.
                    Dim CARIIND, SUBE, BELGENO, PARABIRIMI, OK1, OK2, OK3, ACIKLAMA, BELGETARIHI, BELGEKURU As String
                    For Each Satir In dt.Rows
                        ' Each field has its own Try so that a column missing from this header
                        ' table falls back to the default in the Catch. A column that exists but
                        ' holds DBNull gives "" through ToString, not the default.
                        Try
                            CARIIND = Satir("CARIIND").ToString
                        Catch ex As Exception
                            CARIIND = "0"
                        End Try
                        Try
                            SUBE = Satir("SUBE").ToString
                        Catch ex As Exception
                            SUBE = "MERKEZ"
                        End Try
                        Try
                            BELGENO = Satir("BELGENO").ToString
                        Catch ex As Exception
                            BELGENO = ""
                        End Try
                        Try
                            PARABIRIMI = Satir("PARABIRIMI").ToString
                        Catch ex As Exception
                            PARABIRIMI = "TL"
                        End Try
                        Try
                            OK1 = Satir("OK1").ToString
                        Catch ex As Exception
                            OK1 = ""
                        End Try
                        Try
                            OK2 = Satir("OK2").ToString
                        Catch ex As Exception
                            OK2 = ""
                        End Try
                        Try
                            OK3 = Satir("OK3").ToString
                        Catch ex As Exception
                            OK3 = ""
                        End Try
                        Try
                            ACIKLAMA = Satir("ACIKLAMA").ToString
                        Catch ex As Exception
                            ACIKLAMA = ""
                        End Try
                        Try
                            BELGETARIHI = Satir("BELGETARIHI").ToString
                        Catch ex As Exception
                            BELGETARIHI = Date.Now.ToString
                        End Try
                        Try
                            BELGEKURU = Satir("BELGEKURU").ToString
                        Catch ex As Exception
                            BELGEKURU = ""
                        End Try
                    Next

                    ' Iterates every selected row handle. Each row is priced independently and
                    ' produces its own line insert, so a failure on one row does not stop the
                    ' others.
                    For Each index In STOKARAGRIDVIEW.GetSelectedRows

                        Dim SF1 As Decimal = 0
                        Dim SF2 As Decimal = 0
                        Dim SF3 As Decimal = 0
                        Dim ISK1 As Decimal = 0
                        Dim ISK2 As Decimal = 0
                        Dim ISK3 As Decimal = 0
                        Dim MKISK As Decimal = 0
                        Dim OPSIYON As Decimal = 0
                        Dim ALISFIYATI As Decimal = 0
                        Dim BIRIM_KDV As Decimal = 0
                        Dim BIRIM_FIYAT As Decimal = 0
                        Dim TUTAR As Decimal = 0
                        Dim KUR As Decimal = 1
                        Dim CARPAN As Decimal = 1
                        Dim SATIRNETTOPLAMI As Decimal = 0
                        ' BELGEALIS picks the source columns: ALISKDV/ALISFIYATI when true,
                        ' SATISKDV/SATISFIYATI1 when false. It also decides whether the quantity
                        ' goes to GIREN or CIKAN in the stock movement.
                        Dim BELGEALIS As Boolean = Belge.BelgeTipi_ALIS(BELGETIPI.Text)

                        ' STOKIND and BIRIMIND have no fallback. A missing column here throws to
                        ' the general catch, which stops the whole loop.
                        Dim STOKIND As String = STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("STOKIND")).ToString
                        Dim BIRIMIND As String = STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("BIRIMIND")).ToString
                        Dim BARKOD As String
                        Try
                            BARKOD = STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("BARKOD")).ToString
                        Catch ex As Exception
                            BARKOD = ""
                        End Try
                        Dim STOKKODU As String
                        Try
                            STOKKODU = STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("STOKKODU")).ToString
                        Catch ex As Exception
                            STOKKODU = ""
                        End Try
                        Dim MALINCINSI As String
                        Try
                            MALINCINSI = STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("MALINCINSI")).ToString
                        Catch ex As Exception
                            MALINCINSI = ""
                        End Try
                        Dim KDVDAHIL As String
                        Try
                            KDVDAHIL = STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("KDVDAHIL")).ToString
                        Catch ex As Exception
                            KDVDAHIL = "False"
                        End Try
                        Try
                            If BELGEALIS = True Then
                                BIRIM_KDV = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("ALISKDV")).ToString)
                            Else
                                BIRIM_KDV = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("SATISKDV")).ToString)
                            End If
                        Catch ex As Exception
                            BIRIM_KDV = 0
                        End Try
                        ' Every selected row is inserted with quantity 1. CARPAN then scales that
                        ' quantity in the stock movement.
                        Dim MIKTAR As Decimal = 1
                        Dim BIRIM As String
                        Try
                            BIRIM = STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("BIRIMADI")).ToString
                        Catch ex As Exception
                            BIRIM = "ADET"
                        End Try
                        Try
                            If BELGEALIS = True Then
                                ' In sales documents this variable holds SATISFIYATI1, so
                                ' ALISFIYATI here means the base unit price whichever direction
                                ' the document has.
                                ALISFIYATI = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("ALISFIYATI")).ToString)
                            Else
                                ALISFIYATI = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("SATISFIYATI1")).ToString)
                            End If
                        Catch ex As Exception
                            ALISFIYATI = 0
                        End Try
                        Try
                            SF1 = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("SATISFIYATI1")))
                        Catch ex As Exception
                            SF1 = 0
                        End Try
                        Try
                            SF2 = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("SATISFIYATI2")))
                        Catch ex As Exception
                            SF2 = 0
                        End Try
                        Try
                            SF3 = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("SATISFIYATI3")))
                        Catch ex As Exception
                            SF3 = 0
                        End Try
                        Try
                            OPSIYON = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("OPSIYON").ToString))
                        Catch ex As Exception
                            OPSIYON = 0
                        End Try
                        Try
                            ' MKISK always comes from the ALISFIYATI column, whatever the document
                            ' direction, and is written to the line's ALISFIYATI column, while
                            ' BIRIMFIYAT receives the direction-dependent price.
                            MKISK = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("ALISFIYATI").ToString))
                        Catch ex As Exception
                            MKISK = 0
                        End Try
                        Try
                            ' The three discount rates come from form text boxes, so they are the
                            ' same for every selected row. Decimal.Parse uses the current culture,
                            ' and empty or invalid text gives 0.
                            ISK1 = Decimal.Parse(CARIISK1.Text.ToString)
                        Catch ex As Exception
                            ISK1 = 0
                        End Try
                        Try
                            ISK2 = Decimal.Parse(CARIISK2.Text.ToString)
                        Catch ex As Exception
                            ISK2 = 0
                        End Try
                        Try
                            ' Defaults to 1 when the unit has no usable CARPAN, so the stock
                            ' movement then counts one base unit per line.
                            CARPAN = Convert.ToDecimal(STOKARAGRIDVIEW.GetRowCellValue(index, STOKARAGRIDVIEW.Columns("CARPAN").ToString))
                        Catch ex As Exception
                            CARPAN = 1
                        End Try
                        Try
                            ISK3 = Decimal.Parse(CARIISK3.Text.ToString)
                        Catch ex As Exception
                            ISK3 = 0
                        End Try


                        ' ISLEMTIPI selects the pricing. For any value other than "Perakende" or
                        ' "Toptan", the price is left as read and TUTAR stays 0.
                        If ISLEMTIPI.Text = "Perakende" Then
                            If KDVDAHIL = "True" Then
                                ' With VAT already included in retail, the price is kept as is. In
                                ' both Perakende branches TUTAR is never set, so TUTAR and
                                ' GERCEKTOPLAM are written as 0.
                                Dim TMP_BIRIMFIYAT As String = ALISFIYATI
                                ALISFIYATI = TMP_BIRIMFIYAT
                            Else
                                ' Adds BIRIM_KDV percent to the price; for example, 100 with
                                ' BIRIM_KDV 18 gives 100 + 1800/100 = 118. The String variable
                                ' means the result is formatted and re-parsed with the current
                                ' culture.
                                Dim temp As String = ALISFIYATI + ((BIRIM_KDV * ALISFIYATI) / 100)
                                ALISFIYATI = temp
                            End If

                        ElseIf ISLEMTIPI.Text = "Toptan" Then
                            If KDVDAHIL = "True" Then
                                ' Removes included VAT; for example, 118 with BIRIM_KDV 18 gives
                                ' 118 / (0.18 + 1) = 100, and TUTAR becomes 100 because MIKTAR is
                                ' 1.
                                Dim temp As String = ALISFIYATI / ((BIRIM_KDV / 100) + 1)
                                ALISFIYATI = temp
                                TUTAR = ALISFIYATI
                            Else
                                Dim TMP_BIRIMFIYAT As String = ALISFIYATI
                                ALISFIYATI = TMP_BIRIMFIYAT
                                TUTAR = ALISFIYATI
                            End If
                        End If

                        ' GERCEKTOPLAM is written from this value, so it always equals TUTAR here.
                        Try
                            SATIRNETTOPLAMI = TUTAR
                        Catch ex As Exception

                        End Try
                        ' If the line insert fails, this stays 0. The stock movement below is
                        ' then skipped for that row.
                        Dim YENIINDEX As Integer = 0

                        Try
                            cn.Open()

                            ' The "?" markers are positional OleDb parameters. The names given to
                            ' AddWithValue are ignored, so the 14 Add calls below must stay in the
                            ' same order as the markers: KDV, MIKTAR, BIRIMFIYAT, TUTAR, ISK1,
                            ' ISK2, ISK3, OPSIYON, ALISFIYATI, GERCEKTOPLAM, SF1, SF2, SF3,
                            ' BIRIMMIKTAR. The trailing SELECT SCOPE_IDENTITY() makes
                            ' ExecuteScalar return the identity of the row just inserted.
                            Dim cd5 As New OleDb.OleDbCommand("INSERT INTO TBL" & Belge.BelgeTipi_TABLO(BELGETIPI.Text) & "HAREKET " &
                                                     "(BELGEIND,STOKIND,BIRIMIND,BARKOD,STOKKODU,MALINCINSI,KDV,MIKTAR,BIRIM,BIRIMFIYAT,TUTAR,ISK1,ISK2,ISK3,OPSIYON,INDIRIM,MASRAF,MASRAFKDV,ALISFIYATI,GERCEKTOPLAM,NETFIYAT,SF1,SF2,SF3,CREDATE,CREUSER,BIRIMMIKTAR) VALUES " &
                                                     "('" & Replace(BELGEIND.Text, "'", "''") & "'," &
                                                     "'" & Replace(STOKIND, "'", "''") & "'," &
                                                     "'" & Replace(BIRIMIND, "'", "''") & "'," &
                                                     "'" & Replace(BARKOD, "'", "''") & "'," &
                                                     "'" & Replace(STOKKODU, "'", "''") & "'," &
                                                     "'" & Replace(MALINCINSI, "'", "''") & "',?,?,'" & Replace(BIRIM, "'", "''") & "',?,?,?,?,?,?,'0','0','0',?,?,'0',?,?,?,GETDATE(),'" & Replace(OleHelper.UserName, "'", "''") & "',?); SELECT SCOPE_IDENTITY();", cn)
                            cd5.Parameters.AddWithValue("KDV", BIRIM_KDV)
                            cd5.Parameters.AddWithValue("MIKTAR", MIKTAR)
                            cd5.Parameters.AddWithValue("BIRIMFIYAT", ALISFIYATI)
                            cd5.Parameters.AddWithValue("TUTAR", TUTAR)
                            cd5.Parameters.AddWithValue("ISK1", ISK1)
                            cd5.Parameters.AddWithValue("ISK2", ISK2)
                            cd5.Parameters.AddWithValue("ISK3", ISK3)
                            cd5.Parameters.AddWithValue("OPSIYON", OPSIYON)
                            cd5.Parameters.AddWithValue("ALISFIYATI", MKISK)
                            cd5.Parameters.AddWithValue("GERCEKTOPLAM", SATIRNETTOPLAMI)
                            cd5.Parameters.AddWithValue("SF1", SF1)
                            cd5.Parameters.AddWithValue("SF2", SF2)
                            cd5.Parameters.AddWithValue("SF3", SF3)
                            cd5.Parameters.AddWithValue("BIRIMMIKTAR", CARPAN)
                            ' SCOPE_IDENTITY returns a numeric value. It passes through ToString
                            ' before Convert.ToInt32, and this id becomes SATIRIND in the stock
                            ' movement.
                            YENIINDEX = Convert.ToInt32(cd5.ExecuteScalar.ToString)
                            cn.Close()
                        Catch ex As Exception
                            cn.Close()
                            ' Shows one message per failing row, then moves straight to the next
                            ' selected row.
                            MessageBox.Show("Belge Harekete Yazma Hatası" & vbCrLf & vbCrLf & ex.Message)
                            Continue For
                        End Try
                        ' Matches substrings of the document type text. Types containing none of
                        ' these six phrases get only the document line and no stock movement.
                        If Me.BELGETIPI.Text.Contains("Alış Faturası") Or Me.BELGETIPI.Text.Contains("Satış Faturası") Or _
                            Me.BELGETIPI.Text.Contains("Alış İrsaliyesi") Or Me.BELGETIPI.Text.Contains("Satış İrsaliyesi") Or _
                            Me.BELGETIPI.Text.Contains("Giriş Fişi") Or Me.BELGETIPI.Text.Contains("Çıkış Fişi") Then


                            Try
                                Dim HAREKETTARIH As Date = CDate(Convert.ToDateTime(BELGETARIHI).ToString)
                                Dim BELGEKURU_SAYI As Decimal = 1
                                ' An empty BELGEKURU (the default, or a DBNull column) makes
                                ' Convert.ToDecimal throw. The catch below then reports the error
                                ' and no movement row is written for this line.
                                BELGEKURU_SAYI = Convert.ToDecimal(BELGEKURU).ToString

                                cn.Open()
                                ' Four positional markers, bound in order as TARIH, GIREN, CIKAN
                                ' and KUR. BIRIMFIYAT and BELGETUTAR are written as '0', and
                                ' SATIRIND holds the identity returned by the line insert.
                                Dim cd As New OleDb.OleDbCommand("INSERT INTO TBLSTOKHAREKETLERI " &
                                                                 "(CARIIND,STOKIND,BELGEIND,SUBE,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,GIREN,CIKAN,BIRIMFIYAT,BELGETUTAR,KUR,SATIRIND,BIRIMIND) VALUES " &
                                                                 "('" & Replace(CARIIND, "'", "''") & "'," &
                                                                 "'" & Replace(STOKIND, "'", "''") & "'," &
                                                                 "'" & Replace(BELGEIND.Text, "'", "''") & "'," &
                                                                 "'" & Replace(SUBE, "'", "''") & "'," &
                                                                 "'" & Replace(BELGETIPI.Text, "'", "''") & "'," &
                                                                 "'" & Replace(BELGENO, "'", "''") & "'," &
                                                                 "'" & Replace(PARABIRIMI, "'", "''") & "'," &
                                                                 "'" & Replace(OK1, "'", "''") & "'," &
                                                                 "'" & Replace(OK2, "'", "''") & "'," &
                                                                 "'" & Replace(OK3, "'", "''") & "'," &
                                                                 "'" & Replace(ACIKLAMA, "'", "''") & "',?,?,?,'0','0',?,'" & YENIINDEX & "','" & Replace(BIRIMIND, "'", "''") & "')", cn)

                                cd.Parameters.AddWithValue("TARIH", HAREKETTARIH)

                                If BELGEALIS = True Then
                                    ' Quantity in base units is MIKTAR × CARPAN; for example, a
                                    ' unit with CARPAN 12 adds 12 to GIREN on a purchase, or to
                                    ' CIKAN otherwise. The other side gets 0.
                                    cd.Parameters.AddWithValue("GIREN", Decimal.Multiply(MIKTAR, CARPAN))
                                    cd.Parameters.AddWithValue("CIKAN", 0)
                                Else
                                    cd.Parameters.AddWithValue("GIREN", 0)
                                    cd.Parameters.AddWithValue("CIKAN", Decimal.Multiply(MIKTAR, CARPAN))
                                End If
                                cd.Parameters.AddWithValue("KUR", BELGEKURU_SAYI)
                                cd.ExecuteNonQuery()
                                cn.Close()
                            Catch ex As Exception
                                cn.Close()
                                MessageBox.Show("Stok Harekete Yazma Hatası" & vbCrLf & vbCrLf & ex.Message)
                            End Try
                        End If

                    Next

                    ' Reached after the loop even when some rows reported errors, so the dialog
                    ' closes with OK as long as no exception escaped the per-row handlers.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()

                Catch ex As Exception
                    ' Catches failures outside the per-row handlers, such as the header query or a
                    ' missing STOKIND column. The form then stays open and rows already inserted
                    ' remain.
                    cn.Close()
                    MessageBox.Show("Belge Stok Ekleme Hatası Genel" & vbCrLf & vbCrLf & ex.Message)
                End Try
            Catch ex As Exception
                MsgBox("Belge Stok Ekleme Hatası En Genel" & vbCrLf & vbCrLf & ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Reloads the full active stock list without a search term.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles BTNNOFILTER.Click
        STOKLISTESINIYENILE()
    End Sub
    Private Sub BTN_IPTAL_Click(sender As Object, e As EventArgs) Handles BTN_VAZGEC.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Every close, including BTN_VAZGEC, reports OK, so DialogResult alone does not tell the
    ''' caller whether anything was chosen or written.
    ''' </summary>
    Private Sub FaturaStokAra_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.DialogResult = DialogResult.OK
    End Sub
    Private Sub FaturaStokAra_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F3 opens the find panel and toggles the auto-filter row on each press; F4, Insert, F7
        ' and F8 route to edit, new stock, price analysis and the SimpleButton1 inventory dialog.
        If e.KeyCode = Keys.F3 Then
            STOKARAGRIDVIEW.Focus()
            STOKARAGRIDVIEW.ShowFindPanel()
            If STOKARAGRIDVIEW.OptionsView.ShowAutoFilterRow = True Then
                STOKARAGRIDVIEW.OptionsView.ShowAutoFilterRow = False
            Else
                STOKARAGRIDVIEW.OptionsView.ShowAutoFilterRow = True
            End If

        ElseIf e.KeyCode = Keys.F4 Then
            BTNDUZENLE.PerformClick()
        ElseIf e.KeyCode = Keys.Insert Then
            BTNYENISTOK.PerformClick()
        ElseIf e.KeyCode = Keys.F7 Then
            fncFiyatAnalizi()

        ElseIf e.KeyCode = Keys.F8 Then
            SimpleButton1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Loads units whose barcode matches exactly. ENVANTER sums GIREN-CIKAN over all movements of
    ''' the stock, not of the unit. The LEFT JOIN to movements multiplies rows, and grouping on
    ''' every selected column folds them back to one row per unit.
    ''' </summary>
    Public Sub BARKODILEARA(ByVal BARKOD As String)
        Try
            STOKARAGRIDCONTROL.DataSource = OleHelper.GetDataTable("SELECT ISNULL((SELECT SUM(GIREN-CIKAN) FROM TBLSTOKHAREKETLERI WHERE STOKIND = STK.IND),0) AS ENVANTER,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA) AS ACIKLAMA,STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI,BRM.IND AS BIRIMIND,BRM.* FROM TBLSTOK AS STK INNER JOIN TBLSTOKBIRIM AS BRM ON STK.IND = BRM.STOKIND LEFT JOIN TBLSTOKHAREKETLERI AS HR ON HR.BIRIMIND = BRM.IND " &
                                                               "WHERE STK.DURUM = 'Aktif' AND BRM.BARKOD = '" & Replace(BARKOD, "'", "''") & "' GROUP BY BRM.IND,STK.IND,STK.STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,BRM.STOKIND,BRM.VARSAYILAN,BRM.BIRIMADI,BRM.CARPAN,BRM.ALISFIYATI,BRM.ALISFIYATIPB,BRM.ALISKDV,BRM.SATISKDV,BRM.SATISFIYATI1,BRM.SATISFIYATI1PB,BRM.SATISFIYATI2,BRM.SATISFIYATI2PB,BRM.SATISFIYATI3,BRM.SATISFIYATI3PB,BRM.KDVDAHIL,BRM.KARORANI1,BRM.FIYATADI,BRM.KARORANI2,BRM.KARORANI3,BRM.BARKODSTD,BRM.BARKOD,BRM.YUKSEKLIK,BRM.EN,BRM.BOY,BRM.HACIM,BRM.AGIRLIK,BRM.ALAN,BRM.ESKISATISFIYATI1,BRM.ESKISATISFIYATI2,BRM.ESKISATISFIYATI3,BRM.MALIYET,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA),STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI", "Tablo")
            Try
                ' A missing or unreadable layout file is ignored, and the grid keeps its current
                ' columns.
                STOKARAGRIDVIEW.RestoreLayoutFromXml("View/Layout/BelgeStokAra.idll")
            Catch ex As Exception
            End Try
            ' Clears any find text, column filters and selection left from earlier searches, so
            ' that RowCount below reflects only the new query.
            STOKARAGRIDVIEW.FindFilterText = ""
            STOKARAGRIDVIEW.ClearColumnsFilter()
            STOKARAGRIDVIEW.ClearSelection()
            STOKARAGRIDVIEW.Focus()
            STOKARAGRIDVIEW.ShowFindPanel()
            If STOKARAGRIDVIEW.RowCount = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
                Dim result As DialogResult = MessageBox.Show(BARKOD & " Stoğu Bulunamadı! Yeni Stok Kartı Açılsın mı ?", "Stok Bulunamadı!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Dim cn As OleDbConnection = GetCn()
                ' On Yes, YENISTOKAC opens an empty stock card. If that card returns OK, the grid
                ' is reloaded with the full active list, so the RowCount check below then applies
                ' to that list rather than to the barcode search.
                If result = DialogResult.Yes Then
                    YENISTOKKARTIMI.Text = "EVET"
                    YENISTOKAC()
                ElseIf result = DialogResult.No Then

                End If
            End If
            ' A single match is selected and passed to STOKEKLE at once, which may write it to the
            ' document and close the form without the user pressing OK.
            If STOKARAGRIDVIEW.RowCount = 1 Then
                STOKARAGRIDVIEW.SelectAll()
                STOKEKLE()
            End If

            OleHelper.setColumnDisplayFormat(STOKARAGRIDVIEW, "Decimal", "n2")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as BARKODILEARA, but matches STOKKODU with LIKE '%…%'. Only apostrophes are
    ''' doubled, so % and _ typed by the user act as wildcards.
    ''' </summary>
    Public Sub STOKKODUILEARA(ByVal STOKKODU As String)
        Try
            STOKARAGRIDCONTROL.DataSource = OleHelper.GetDataTable("SELECT ISNULL((SELECT SUM(GIREN-CIKAN) FROM TBLSTOKHAREKETLERI WHERE STOKIND = STK.IND),0) AS ENVANTER,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA) AS ACIKLAMA,STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI,BRM.IND AS BIRIMIND,BRM.* FROM TBLSTOK AS STK INNER JOIN TBLSTOKBIRIM AS BRM ON STK.IND = BRM.STOKIND LEFT JOIN TBLSTOKHAREKETLERI AS HR ON HR.BIRIMIND = BRM.IND " &
                                                               "WHERE STK.DURUM = 'Aktif' AND STK.STOKKODU LIKE '%" & Replace(STOKKODU, "'", "''") & "%' GROUP BY BRM.IND,STK.IND,STK.STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,BRM.STOKIND,BRM.VARSAYILAN,BRM.BIRIMADI,BRM.CARPAN,BRM.ALISFIYATI,BRM.ALISFIYATIPB,BRM.ALISKDV,BRM.SATISKDV,BRM.SATISFIYATI1,BRM.SATISFIYATI1PB,BRM.SATISFIYATI2,BRM.SATISFIYATI2PB,BRM.SATISFIYATI3,BRM.SATISFIYATI3PB,BRM.KDVDAHIL,BRM.KARORANI1,BRM.FIYATADI,BRM.KARORANI2,BRM.KARORANI3,BRM.BARKODSTD,BRM.BARKOD,BRM.YUKSEKLIK,BRM.EN,BRM.BOY,BRM.HACIM,BRM.AGIRLIK,BRM.ALAN,BRM.ESKISATISFIYATI1,BRM.ESKISATISFIYATI2,BRM.ESKISATISFIYATI3,BRM.MALIYET,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA),STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI", "Tablo")
            Try
                STOKARAGRIDVIEW.RestoreLayoutFromXml("View/Layout/BelgeStokAra.idll")
            Catch ex As Exception
            End Try
            STOKARAGRIDVIEW.FindFilterText = ""
            STOKARAGRIDVIEW.ClearColumnsFilter()
            STOKARAGRIDVIEW.ClearSelection()
            STOKARAGRIDVIEW.Focus()
            STOKARAGRIDVIEW.ShowFindPanel()
            If STOKARAGRIDVIEW.RowCount = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
                Dim result As DialogResult = MessageBox.Show(STOKKODU & " Stoğu Bulunamadı! Yeni Stok Kartı Açılsın mı ?", "Stok Bulunamadı!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Dim cn As OleDbConnection = GetCn()
                If result = DialogResult.Yes Then
                    YENISTOKKARTIMI.Text = "EVET"
                    YENISTOKAC()
                ElseIf result = DialogResult.No Then

                End If
            End If
            If STOKARAGRIDVIEW.RowCount = 1 Then
                STOKARAGRIDVIEW.SelectAll()
                STOKEKLE()
            End If

            OleHelper.setColumnDisplayFormat(STOKARAGRIDVIEW, "Decimal", "n2")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as BARKODILEARA, but with a contains-match on MALINCINSI; % and _ in the input act
    ''' as wildcards here too.
    ''' </summary>
    Public Sub MALINCINSIILEARA(ByVal MALINCINSI As String)
        Try
            STOKARAGRIDCONTROL.DataSource = OleHelper.GetDataTable("SELECT ISNULL((SELECT SUM(GIREN-CIKAN) FROM TBLSTOKHAREKETLERI WHERE STOKIND = STK.IND),0) AS ENVANTER,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA) AS ACIKLAMA,STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI,BRM.IND AS BIRIMIND,BRM.* FROM TBLSTOK AS STK INNER JOIN TBLSTOKBIRIM AS BRM ON STK.IND = BRM.STOKIND LEFT JOIN TBLSTOKHAREKETLERI AS HR ON HR.BIRIMIND = BRM.IND " &
                                                               "WHERE STK.DURUM = 'Aktif' AND STK.MALINCINSI LIKE '%" & Replace(MALINCINSI, "'", "''") & "%' GROUP BY BRM.IND,STK.IND,STK.STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,BRM.STOKIND,BRM.VARSAYILAN,BRM.BIRIMADI,BRM.CARPAN,BRM.ALISFIYATI,BRM.ALISFIYATIPB,BRM.ALISKDV,BRM.SATISKDV,BRM.SATISFIYATI1,BRM.SATISFIYATI1PB,BRM.SATISFIYATI2,BRM.SATISFIYATI2PB,BRM.SATISFIYATI3,BRM.SATISFIYATI3PB,BRM.KDVDAHIL,BRM.KARORANI1,BRM.FIYATADI,BRM.KARORANI2,BRM.KARORANI3,BRM.BARKODSTD,BRM.BARKOD,BRM.YUKSEKLIK,BRM.EN,BRM.BOY,BRM.HACIM,BRM.AGIRLIK,BRM.ALAN,BRM.ESKISATISFIYATI1,BRM.ESKISATISFIYATI2,BRM.ESKISATISFIYATI3,BRM.MALIYET,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA),STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI", "Tablo")
            Try
                STOKARAGRIDVIEW.RestoreLayoutFromXml("View/Layout/BelgeStokAra.idll")
            Catch ex As Exception
            End Try
            STOKARAGRIDVIEW.FindFilterText = ""
            STOKARAGRIDVIEW.ClearColumnsFilter()
            STOKARAGRIDVIEW.ClearSelection()
            STOKARAGRIDVIEW.Focus()
            STOKARAGRIDVIEW.ShowFindPanel()
            If STOKARAGRIDVIEW.RowCount = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
                Dim result As DialogResult = MessageBox.Show(MALINCINSI & " Stoğu Bulunamadı! Yeni Stok Kartı Açılsın mı ?", "Stok Bulunamadı!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Dim cn As OleDbConnection = GetCn()
                If result = DialogResult.Yes Then
                    YENISTOKKARTIMI.Text = "EVET"
                    YENISTOKAC()
                ElseIf result = DialogResult.No Then

                End If
            End If
            If STOKARAGRIDVIEW.RowCount = 1 Then
                STOKARAGRIDVIEW.SelectAll()
                STOKEKLE()
            End If

            OleHelper.setColumnDisplayFormat(STOKARAGRIDVIEW, "Decimal", "n2")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads every active stock unit with no not-found prompt. When only one active unit exists, it
    ''' is still passed straight to STOKEKLE.
    ''' </summary>
    Public Sub STOKLISTESINIYENILE()
        Try
            STOKARAGRIDCONTROL.DataSource = OleHelper.GetDataTable("SELECT ISNULL((SELECT SUM(GIREN-CIKAN) FROM TBLSTOKHAREKETLERI WHERE STOKIND = STK.IND),0) AS ENVANTER,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA) AS ACIKLAMA,STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI,BRM.IND AS BIRIMIND,BRM.* FROM TBLSTOK AS STK INNER JOIN TBLSTOKBIRIM AS BRM ON STK.IND = BRM.STOKIND LEFT JOIN TBLSTOKHAREKETLERI AS HR ON HR.BIRIMIND = BRM.IND " &
                                                               "WHERE STK.DURUM = 'Aktif' GROUP BY BRM.IND,STK.IND,STK.STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,BRM.STOKIND,BRM.VARSAYILAN,BRM.BIRIMADI,BRM.CARPAN,BRM.ALISFIYATI,BRM.ALISFIYATIPB,BRM.ALISKDV,BRM.SATISKDV,BRM.SATISFIYATI1,BRM.SATISFIYATI1PB,BRM.SATISFIYATI2,BRM.SATISFIYATI2PB,BRM.SATISFIYATI3,BRM.SATISFIYATI3PB,BRM.KDVDAHIL,BRM.KARORANI1,BRM.FIYATADI,BRM.KARORANI2,BRM.KARORANI3,BRM.BARKODSTD,BRM.BARKOD,BRM.YUKSEKLIK,BRM.EN,BRM.BOY,BRM.HACIM,BRM.AGIRLIK,BRM.ALAN,BRM.ESKISATISFIYATI1,BRM.ESKISATISFIYATI2,BRM.ESKISATISFIYATI3,BRM.MALIYET,STK.IND,STOKTIPI,STK.STOKKODU,STK.MALINCINSI,STK.OK1,STK.OK2,STK.OK3,STK.OK4,STK.OK5,CONVERT(VARCHAR(250),STK.ACIKLAMA),STK.KDVDEPARTMANI,STK.OPSIYON,STK.RAFOMRU,STK.GARANTI,STK.TEMINSURESI,STK.PRIM,STK.SIPARISVERILMESIN,STK.SIPARISALINMASIN,STK.MARKA,STK.DURUM,STK.CREUSER,STK.EDTUSER,STK.CREDATE,STK.EDTDATE,STK.ET_KOMISYONORANI", "Tablo")
            Try
                STOKARAGRIDVIEW.RestoreLayoutFromXml("View/Layout/BelgeStokAra.idll")
            Catch ex As Exception
            End Try
            STOKARAGRIDVIEW.FindFilterText = ""
            STOKARAGRIDVIEW.ClearColumnsFilter()
            STOKARAGRIDVIEW.ClearSelection()
            STOKARAGRIDVIEW.Focus()
            STOKARAGRIDVIEW.ShowFindPanel()
            If STOKARAGRIDVIEW.RowCount = 1 Then
                STOKARAGRIDVIEW.SelectAll()
                STOKEKLE()
            End If

            OleHelper.setColumnDisplayFormat(STOKARAGRIDVIEW, "Decimal", "n2")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles BTNSAVEVIEW.Click
        ' Writes to the same relative path that the search methods restore from, so the saved
        ' column layout applies to every later search.
        STOKARAGRIDVIEW.SaveLayoutToXml("View/Layout/BelgeStokAra.idll")
        MessageBox.Show("Görünüm Kayıt Edildi!", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BTN_TAMAM_Click(sender As Object, e As EventArgs) Handles BTN_TAMAM.Click
        Dim selectedRowsCount As Integer = 0
        ' When nothing is selected, the focused row is selected so that STOKEKLE still has a row
        ' to process.
        selectedRowsCount = Convert.ToInt32(STOKARAGRIDVIEW.GetSelectedRows().Count.ToString)
        If selectedRowsCount = 0 Then
            STOKARAGRIDVIEW.SelectRow(STOKARAGRIDVIEW.FocusedRowHandle)
        Else

        End If
        STOKEKLE()
    End Sub

    ''' <summary>
    ''' Opens the stock card for the focused row's STOKIND and reloads the list only when the card
    ''' returns OK. Any exception, including a missing focused row, is swallowed.
    ''' </summary>
    Private Sub BTNDUZENLE_Click(sender As Object, e As EventArgs) Handles BTNDUZENLE.Click
        Try
            Dim IF_Dialog As New IF_frmStokKarti
            IF_Dialog.IND.Text = STOKARAGRIDVIEW.GetFocusedRowCellDisplayText("STOKIND")
            IF_Dialog.ESKIBILGILERIGETIR()
            IF_Dialog.ShowDialog(Me)
            If IF_Dialog.DialogResult = Windows.Forms.DialogResult.OK Then

                STOKLISTESINIYENILE()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Passing IND "0" to the stock card before ESKIBILGILERIGETIR opens it for a new card. After
    ''' OK the full list is reloaded, and a single-row result triggers STOKEKLE.
    ''' </summary>
    Public Sub YENISTOKAC()
        YENISTOKKARTIMI.Text = "EVET"
        Try
            Dim IF_Dialog As New IF_frmStokKarti
            IF_Dialog.IND.Text = "0"
            IF_Dialog.ESKIBILGILERIGETIR()
            IF_Dialog.ShowDialog(Me)
            If IF_Dialog.DialogResult = Windows.Forms.DialogResult.OK Then

                STOKLISTESINIYENILE()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BTNYENISTOK_Click(sender As Object, e As EventArgs) Handles BTNYENISTOK.Click
        YENISTOKAC()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim IF_Dialog As New IF_frmStokEnvanter
            IF_Dialog.STOKIND.Text = STOKARAGRIDVIEW.GetFocusedRowCellDisplayText("STOKIND")
            IF_Dialog.MALINCINSI.Text = STOKARAGRIDVIEW.GetFocusedRowCellDisplayText("MALINCINSI")
            ' With no focused row the display text is empty, so the inventory dialog is discarded
            ' without being shown.
            If IF_Dialog.STOKIND.Text = "" Then
                IF_Dialog.Close()
                Exit Sub
            End If
            IF_Dialog.BILGILERIGETIR()
            IF_Dialog.ShowDialog(Me)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread, so this runs STOKEKLE off the UI
    ''' thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        STOKEKLE()
    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        Try
            ' Unlike BTNSAVEVIEW, errors while saving are swallowed and no message is shown.
            STOKARAGRIDVIEW.SaveLayoutToXml("View/Layout/BelgeStokAra.idll")
            MessageBox.Show("Görünüm Kayıt Edildi!", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        STOKARAGRIDVIEW.ShowCustomization()
    End Sub

    Private Sub DüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzenleToolStripMenuItem.Click
        BTNDUZENLE.PerformClick()
    End Sub

    Private Sub YeniStokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniStokToolStripMenuItem.Click
        BTNYENISTOK.PerformClick()
    End Sub

    Private Sub IF_frmFaturaStokAra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Passes the focused stock and the form's CARIIND text box to the price-analysis dialog;
    ''' errors, including an empty grid, are swallowed.
    ''' </summary>
    Public Sub fncFiyatAnalizi()
        Try
            Dim IF_Dialog As New IF_frmFiyatAnalizi
            IF_Dialog.STOKIND.Text = STOKARAGRIDVIEW.GetFocusedRowCellDisplayText("STOKIND")
            IF_Dialog.MALINCINSI.Text = STOKARAGRIDVIEW.GetFocusedRowCellDisplayText("MALINCINSI")
            IF_Dialog.CARIIND.Text = CARIIND.Text
            IF_Dialog.BILGILERIGETIR()
            IF_Dialog.ShowDialog(Me)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub STOKARAGRIDVIEW_KeyDown(sender As Object, e As KeyEventArgs) Handles STOKARAGRIDVIEW.KeyDown
        ' Enter in the grid and a double-click both go through BTN_TAMAM, so they get the same
        ' select-focused-row fallback before STOKEKLE.
        If e.KeyCode = Keys.Enter Then
            BTN_TAMAM.PerformClick()
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        fncFiyatAnalizi()
    End Sub

    Private Sub STOKARAGRIDVIEW_DoubleClick(sender As Object, e As EventArgs) Handles STOKARAGRIDVIEW.DoubleClick
        BTN_TAMAM.PerformClick()
    End Sub
End Class
