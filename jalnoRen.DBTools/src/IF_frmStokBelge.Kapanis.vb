Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports FastReport
Imports DevExpress.XtraEditors
Imports System.Xml.Serialization
Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the frmWait splash through SplashScreenManager and ignores any exception, so a splash
    ''' that cannot be shown never stops the caller. BELGEKALEMLERIYENILE pairs it with
    ''' CloseWaitForm.
    ''' </summary>
    Public Sub ShowWaitForm()
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(frmWait))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Closes the splash opened by ShowWaitForm and ignores errors, so it is harmless to call when
    ''' no splash is open.
    ''' </summary>
    Public Sub CloseWaitForm()
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reloads the document's line items from the database into FATURAGRIDVIEW and reapplies the
    ''' saved grid layout. It then either starts a new row (the default) or puts focus back where it
    ''' was, and finally runs HESAPLA for the document and applies number formatting. The wait form
    ''' is closed in the load-error branch as well as at the normal end.
    ''' </summary>
    Public Sub BELGEKALEMLERIYENILE(Optional YeniSatiraGit As Boolean = True)
        ShowWaitForm()
        ' Both keep 0 if reading the focus throws, for example when the grid has no focused
        ' column. The Else branch then falls back to the first row and the first visible column.
        Dim LastRowHandle As Integer = 0
        Dim LastColumnVisiblieIndex As Integer = 0

        Try
            LastRowHandle = FATURAGRIDVIEW.FocusedRowHandle
            LastColumnVisiblieIndex = FATURAGRIDVIEW.FocusedColumn.VisibleIndex
        Catch ex As Exception

        End Try
        Try
            ' Every line gets the header's ALTISKORAN percentage and four derived amounts.
            ' Example: GERCEKTOPLAM 200, ALTISKORAN 10 and KDV 18 give ALTISKTUTAR 20,
            ' ENGERCEKTOPLAM 180, KDVTUTAR 32.4 and KDVDAHILTUTAR 212.4. The table name is "TBL",
            ' then the fragment Belge.BelgeTipi_TABLO returns for the caption, then "HAREKET".
            FATURAGRIDCONTROL.DataSource = OleHelper.GetDataTable("SELECT *,(SELECT TOP 1 ALTISKORAN FROM TBLFATBASLIK WHERE IND = HR.BELGEIND) AS ALTISKORAN," &
                                                              "(GERCEKTOPLAM*(SELECT TOP 1 ALTISKORAN FROM TBLFATBASLIK WHERE IND = HR.BELGEIND))/100 AS ALTISKTUTAR," &
                                                              "GERCEKTOPLAM-((GERCEKTOPLAM*(SELECT TOP 1 ALTISKORAN FROM TBLFATBASLIK WHERE IND = HR.BELGEIND))/100) AS ENGERCEKTOPLAM," &
                                                              "((GERCEKTOPLAM-((GERCEKTOPLAM*(SELECT TOP 1 ALTISKORAN FROM TBLFATBASLIK WHERE IND = HR.BELGEIND))/100))*KDV)/100 AS KDVTUTAR," &
                                                              "(GERCEKTOPLAM-((GERCEKTOPLAM*(SELECT TOP 1 ALTISKORAN FROM TBLFATBASLIK WHERE IND = HR.BELGEIND))/100))+(((GERCEKTOPLAM-((GERCEKTOPLAM*(SELECT TOP 1 ALTISKORAN FROM TBLFATBASLIK WHERE IND = HR.BELGEIND))/100))*KDV)/100) AS KDVDAHILTUTAR " &
                                                              "FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET AS HR WHERE BELGEIND = '" & IND.Text & "'", "Tablo")
            Try
                ' The layout file name comes from the form caption: lower-cased, the Turkish
                ' letters ü ğ ı ş ö ç replaced by ASCII letters, spaces removed, and ".idll"
                ' appended. So "Satış Faturası" reads "View/Layout/satisfaturasi.idll". A missing
                ' or unreadable file is ignored and the grid keeps its current layout.
                FATURAGRIDVIEW.RestoreLayoutFromXml("View/Layout/" & Me.Text.ToLower.Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ö", "o").Replace("ç", "c").Replace(" ", "") & ".idll")
            Catch ex As Exception

            End Try


                ' With YeniSatiraGit True, a blank row is added and focus moves to the grid's
                ' new-item row handle (-Int32.MaxValue), in the second visible column. Only this
                ' path calls GridToplamlariGetir.
                If YeniSatiraGit = True Then
                    Try
                        FATURAGRIDVIEW.AddNewRow()
                        FATURAGRIDVIEW.FocusedRowHandle = -int32.maxvalue
                    FATURAGRIDVIEW.FocusedColumn = FATURAGRIDVIEW.VisibleColumns(1)
                Catch ex As Exception

                    End Try

                    GridToplamlariGetir()
                Else
                    ' Restores the row handle and column position saved before the reload. If the
                    ' saved column index is no longer valid, the exception is swallowed and focus
                    ' stays where the reload left it.
                    Try
                        FATURAGRIDVIEW.FocusedRowHandle = LastRowHandle
                        FATURAGRIDVIEW.FocusedColumn = FATURAGRIDVIEW.VisibleColumns(LastColumnVisiblieIndex)
                    Catch ex As Exception

                    End Try

                End If

        Catch ex As Exception
            ' A failed load ends the refresh here, so HESAPLA and the decimal formatting are
            ' skipped.
            CloseWaitForm()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Try
            ' The document id comes from the IND text box. A non-numeric value throws, and that
            ' error is ignored.
            HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
        Catch ex As Exception

        End Try
        ' "n2" is the standard .NET numeric format with group separators and two decimals.
        OleHelper.setColumnDisplayFormat(FATURAGRIDVIEW, "Decimal", "n2")
        CloseWaitForm()
    End Sub

#Region "BCFYENİSİPARİSFATURASI"
    ''' <summary>
    ''' When the form closes, a document with no stock lines is deleted completely. Otherwise
    ''' EDONUSUMBELGENOOLUSTUR and BELGETIPIBUL run first. The six invoice, slip and waybill types
    ''' then get missing account and stock postings inserted, while any other type has its existing
    ''' postings removed. HESAPLA runs after that. DialogResult is set to OK unless the first line
    ''' count fails.
    ''' </summary>
    Private Sub frmYeniSatisFaturasi_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
#Region "GERİYEDÖN"
        ' A single connection is reused for every insert and delete below. Each catch closes it,
        ' because opening a connection that is already open throws, and that would make every
        ' later row fail.
        Dim Baglan As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        'GERİYE DÖN
        Dim STOKSAYISI As Integer = 0
        Try
            ' COUNT(STOKIND) skips NULLs, so lines without a stock id do not keep the document
            ' alive. If the query fails, a message is shown and the method returns without
            ' deleting or posting anything.
            STOKSAYISI = Convert.ToInt32(OleHelper.GetDataValue("SELECT COUNT(STOKIND) AS SAYI FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET WHERE BELGEIND = '" & Me.IND.Text & "'"))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        If STOKSAYISI = 0 Then
            BelgeSil_SQL(Convert.ToInt32(Me.IND.Text), Me.Text)
        Else
            EDONUSUMBELGENOOLUSTUR()
            BELGETIPIBUL()
#Region "CariHareket"
            ' Contains matches any caption that includes one of these six type names, even with
            ' extra text around it.
            If Me.Text.Contains("Satış Faturası") Or Me.Text.Contains("Alış Faturası") Or Me.Text.Contains("Çıkış Fişi") Or Me.Text.Contains("Giriş Fişi") Or Me.Text.Contains("Satış İrsaliyesi") Or Me.Text.Contains("Alış İrsaliyesi") Then
                Dim KAYDIVAR As Integer = 0
                Try
                    ' A failed count sets KAYDIVAR to -1. The insert below runs only when the
                    ' count is exactly 0, so a failure never creates a posting and an existing
                    ' posting is never duplicated.
                    KAYDIVAR = Convert.ToInt32(OleHelper.GetDataValue("SELECT COUNT(IND) FROM TBLCARIHAREKETLERI WHERE BELGEIND = '" & Me.IND.Text & "' AND BELGETIPI = '" & Me.Text & "'"))
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    KAYDIVAR = -1
                End Try
                Try
                    If KAYDIVAR = 0 Then
                        Try
                            Baglan.Open()
                            ' OleDb binds ? placeholders by position, not by name, so the
                            ' AddWithValue calls must stay in column order. BORC and ALACAK are
                            ' always inserted as '0'.
                            Dim CARIKOMUT As New OleDbCommand("INSERT INTO TBLCARIHAREKETLERI (CARIIND,BELGEIND,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,BORC,ALACAK,KUR) " &
                                                              "VALUES (?,?,?,?,?,?,?,?,?,?,'0','0',?)", Baglan)
                            CARIKOMUT.Parameters.AddWithValue("CARIIND", Me.CARIIND.Text)
                            CARIKOMUT.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
                            CARIKOMUT.Parameters.AddWithValue("BELGETIPI", Me.Text)
                            ' The account posting stores the series followed by the number. The
                            ' stock posting below stores only txtBelgeNo.
                            CARIKOMUT.Parameters.AddWithValue("BELGENO", Me.txtBelgeSeri.Text & Me.txtBelgeNo.Text)
                            CARIKOMUT.Parameters.AddWithValue("PARABIRIMI", Me.txtParaBirimi.Text)
                            CARIKOMUT.Parameters.AddWithValue("OK1", Me.txtOK1.Text)
                            CARIKOMUT.Parameters.AddWithValue("OK2", Me.txtOK2.Text)
                            CARIKOMUT.Parameters.AddWithValue("OK3", Me.txtOK3.Text)
                            CARIKOMUT.Parameters.AddWithValue("ACIKLAMA", Me.TXT_ALTACIKLAMA.Text)
                            ' .Date drops the time part. The stock posting keeps the full
                            ' converted value.
                            CARIKOMUT.Parameters.AddWithValue("TARIH", Convert.ToDateTime(Me.txtBelgeTarihi.Text).Date)
                            ' The exchange rate is rounded to four decimals here. For example,
                            ' 32.123456 is stored as 32.1235. The stock insert stores it
                            ' unrounded.
                            CARIKOMUT.Parameters.AddWithValue("KUR", Math.Round(Convert.ToDecimal(Me.txtKurORJ.Text), 4))
                            CARIKOMUT.ExecuteNonQuery()
                            Baglan.Close()
                        Catch ex As Exception
                            Baglan.Close()
                            MessageBox.Show(ex.Message)

                        End Try
                    End If
                Catch ex As Exception

                End Try
#End Region

#Region "StokHareket"
                ' Decides whether a line's quantity is written to GIREN or to CIKAN.
                Dim GirenMi As Boolean = Belge.BelgeTipi_ALIS(Me.Text)
                ' Selecting all rows and then reading the selection yields the handle of every
                ' grid row. The new-item row is included only if the selection mode returns it.
                Me.FATURAGRIDVIEW.SelectAll()
                Dim SELECTEDROWS() As Integer = Me.FATURAGRIDVIEW.GetSelectedRows
                For Each rowHandle As Integer In SELECTEDROWS

                    Dim KALEMIND As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("IND")).ToString
                    Dim STOKIND As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("STOKIND")).ToString
                    Dim BIRIMIND As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("BIRIMIND")).ToString
                    Dim MIKTARMETIN As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("MIKTAR")).ToString
                    ' A blank quantity counts as 0 instead of throwing.
                    Dim MIKTAR As Decimal = If(MIKTARMETIN.Trim() = "", 0D, Convert.ToDecimal(MIKTARMETIN))
                    Dim KAYITVAR As Integer = 0
                    Try
                        ' The per-line check on document id, line IND and type means closing the
                        ' form again does not post a line twice. If the check fails, only that
                        ' line is skipped.
                        KAYITVAR = Convert.ToInt32(OleHelper.GetDataValue("SELECT COUNT(IND) FROM TBLSTOKHAREKETLERI WHERE BELGEIND = '" & Me.IND.Text & "' AND SATIRIND = '" & KALEMIND & "' AND " &
                                                                          " BELGETIPI = '" & Me.Text & "'"))
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Continue For
                    End Try
                    If KAYITVAR = 0 Then
                        Try
                            Baglan.Open()
                            ' The 19 columns take 17 parameters. BIRIMFIYAT and BELGETUTAR are
                            ' fixed at '0'.
                            Dim SQLKOMUT As New OleDbCommand("INSERT INTO TBLSTOKHAREKETLERI (CARIIND,STOKIND,BELGEIND,SUBE,BELGETIPI,BELGENO,PARABIRIMI,OK1,OK2,OK3,ACIKLAMA,TARIH,GIREN,CIKAN,BIRIMFIYAT,BELGETUTAR,KUR,SATIRIND,BIRIMIND) " &
                                                             "VALUES (?,?,?,?,?,?,?," &
                                                             "?,?,?,?,?,?,?,'0','0',?,?,?)", Baglan)
                            SQLKOMUT.Parameters.AddWithValue("CARIIND", Me.CARIIND.Text)
                            SQLKOMUT.Parameters.AddWithValue("STOKIND", STOKIND)
                            SQLKOMUT.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
                            SQLKOMUT.Parameters.AddWithValue("SUBE", Me.txtSube.Text)
                            SQLKOMUT.Parameters.AddWithValue("BELGETIPI", Me.Text)
                            SQLKOMUT.Parameters.AddWithValue("BELGENO", Me.txtBelgeNo.Text)
                            SQLKOMUT.Parameters.AddWithValue("PARABIRIMI", Me.txtParaBirimi.Text)
                            SQLKOMUT.Parameters.AddWithValue("OK1", Me.txtOK1.Text)
                            SQLKOMUT.Parameters.AddWithValue("OK2", Me.txtOK2.Text)
                            SQLKOMUT.Parameters.AddWithValue("OK3", Me.txtOK3.Text)
                            SQLKOMUT.Parameters.AddWithValue("ACIKLAMA", Me.TXT_ALTACIKLAMA.Text)
                            SQLKOMUT.Parameters.AddWithValue("TARIH", Convert.ToDateTime(Me.txtBelgeTarihi.Text))
                            ' Both branches add GIREN and then CIKAN, which keeps the positional
                            ' order intact. For example, a purchase type with MIKTAR 5 writes
                            ' GIREN 5 and CIKAN "0".
                            If GirenMi = True Then
                                SQLKOMUT.Parameters.AddWithValue("GIREN", MIKTAR)
                                SQLKOMUT.Parameters.AddWithValue("CIKAN", "0")
                            ElseIf GirenMi = False Then
                                SQLKOMUT.Parameters.AddWithValue("GIREN", "0")
                                SQLKOMUT.Parameters.AddWithValue("CIKAN", MIKTAR)
                            End If
                            SQLKOMUT.Parameters.AddWithValue("KUR", Convert.ToDecimal(Me.txtKurORJ.Text))
                            SQLKOMUT.Parameters.AddWithValue("SATIRIND", KALEMIND)
                            SQLKOMUT.Parameters.AddWithValue("BIRIMIND", BIRIMIND)
                            SQLKOMUT.ExecuteNonQuery()
                            Baglan.Close()

                        Catch ex As Exception
                            Baglan.Close()
                            MessageBox.Show(ex.Message)
                        End Try
                        ' Runs whether or not the insert succeeded. Rows that already had a
                        ' posting stay selected.
                        Me.FATURAGRIDVIEW.UnselectRow(rowHandle)
                    End If

                Next
#End Region
            Else
#Region "CariHareket"
                Dim KAYDIVAR As Integer = 0
                Try
                    ' Here a failed count becomes 0, so nothing is deleted and no message is
                    ' shown.
                    KAYDIVAR = Convert.ToInt32(OleHelper.GetDataValue("SELECT COUNT(IND) FROM TBLCARIHAREKETLERI WHERE BELGEIND = '" & Me.IND.Text & "' AND BELGETIPI = '" & Me.Text & "'"))
                Catch ex As Exception
                    KAYDIVAR = 0
                End Try
                Try
                    If KAYDIVAR > 0 Then
                        Try
                            OleHelper.ExecSQL("DELETE FROM TBLCARIHAREKETLERI WHERE BELGEIND = '" & Me.IND.Text & "' AND BELGETIPI = '" & Me.Text & "'")
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try
                    End If
                Catch ex As Exception

                End Try
#End Region

#Region "StokHareket"
                Dim GirenMi As Boolean = Belge.BelgeTipi_ALIS(Me.Text)
                Me.FATURAGRIDVIEW.SelectAll()
                Dim SELECTEDROWS() As Integer = Me.FATURAGRIDVIEW.GetSelectedRows
                For Each rowHandle As Integer In SELECTEDROWS
                    Dim KALEMIND As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("IND")).ToString
                    Dim STOKIND As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("STOKIND")).ToString
                    Dim BIRIMIND As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("BIRIMIND")).ToString
                    Dim MIKTARMETIN As String = Me.FATURAGRIDVIEW.GetRowCellValue(rowHandle, Me.FATURAGRIDVIEW.Columns("MIKTAR")).ToString
                    Dim MIKTAR As Decimal = If(MIKTARMETIN.Trim() = "", 0D, Convert.ToDecimal(MIKTARMETIN))
                    Dim KAYITVAR As Integer = 0
                    Try
                        ' A failed check also becomes 0, which skips the delete for that line.
                        KAYITVAR = Convert.ToInt32(OleHelper.GetDataValue("SELECT COUNT(IND) FROM TBLSTOKHAREKETLERI WHERE BELGEIND = '" & Me.IND.Text & "' AND SATIRIND = '" & KALEMIND & "' AND " &
                                                              " BELGETIPI = '" & Me.Text & "'"))
                    Catch ex As Exception
                        KAYITVAR = 0
                    End Try
                    If KAYITVAR > 0 Then
                        Try
                            Baglan.Open()
                            ' The delete also matches CARIIND and STOKIND. A posting whose account
                            ' or stock differs from the grid's current values is therefore left in
                            ' place.
                            Dim sqlkom As New OleDbCommand("DELETE FROM TBLSTOKHAREKETLERI WHERE CARIIND = ? AND STOKIND = ? AND SATIRIND = ? AND BELGEIND = ? AND BELGETIPI = ?", Baglan)
                            sqlkom.Parameters.AddWithValue("CARIIND", Me.CARIIND.Text)
                            sqlkom.Parameters.AddWithValue("STOKIND", STOKIND)
                            sqlkom.Parameters.AddWithValue("SATIRIND", KALEMIND)
                            sqlkom.Parameters.AddWithValue("BELGEIND", Me.IND.Text)
                            sqlkom.Parameters.AddWithValue("BELGETIPI", Me.Text)
                            sqlkom.ExecuteNonQuery()
                            Baglan.Close()
                        Catch ex As Exception
                            Baglan.Close()
                            MessageBox.Show(ex.Message)
                        End Try
                        Me.FATURAGRIDVIEW.UnselectRow(rowHandle)
                    End If
                Next
#End Region
            End If

            ' Runs only for documents that still have lines, after their postings were added or
            ' removed.
            HESAPLA(Convert.ToInt32(Me.IND.Text), Me.Text)
        End If
        Me.DialogResult = DialogResult.OK
#End Region
    End Sub

    ''' <summary>
    ''' Deletes a document's header and lines, then handles the linked source document named in
    ''' ALTBELGETIPI, and finally removes the document's account and stock postings. The table names
    ''' come from Me.Text, but the posting filters use _BelgeTipi.
    ''' </summary>
    Public Sub BelgeSil_SQL(_BelgeIND As Integer, _BelgeTipi As String)
        Try
            ' Header and line deletes fail silently. The posting deletes at the end show their
            ' errors.
            OleHelper.ExecSQL("DELETE FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "BASLIK WHERE IND = '" & _BelgeIND & "'")
        Catch ex As Exception

        End Try
        Try
            OleHelper.ExecSQL("DELETE FROM TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET WHERE BELGEIND = '" & _BelgeIND & "'")
        Catch ex As Exception

        End Try
        ' String comparison is exact, so only these three literal values trigger the
        ' source-document steps.
        If ALTBELGETIPI = "Satış İrsaliyesi" Then
            Try
                ' This runs before the final stock DELETE. The postings are moved to the source
                ' waybill's id, type, number and date, so that DELETE no longer matches them and
                ' they survive under the waybill.
                OleHelper.ExecSQL("UPDATE TBLSTOKHAREKETLERI SET TARIH = '" & Convert.ToDateTime(ALTBELGETARIHI).ToString("yyyy-MM-dd") & "',BELGENO = '" & ALTBELGENO & "',BELGETIPI = 'Satış İrsaliyesi', BELGEIND = '" & ALTBELGEIND & "' WHERE BELGEIND = '" & _BelgeIND & "' AND BELGETIPI = '" & _BelgeTipi & "'")
            Catch ex As Exception

            End Try
            Try
                ' Sets KILIT to the text 'False' on the source header, which unlocks it once the
                ' document built from it is removed.
                OleHelper.ExecSQL("UPDATE TBLIRSBASLIK SET KILIT = 'False' WHERE IND = '" & ALTBELGEIND & "'")
            Catch ex As Exception

            End Try
        ElseIf ALTBELGETIPI = "Alınan Sipariş" Then
            Try
                OleHelper.ExecSQL("UPDATE TBLSIPBASLIK SET KILIT = 'False' WHERE IND = '" & ALTBELGEIND & "'")
            Catch ex As Exception

            End Try
        ElseIf ALTBELGETIPI = "Verilen Teklif" Then
            Try
                OleHelper.ExecSQL("UPDATE TBLTEKBASLIK SET KILIT = 'False' WHERE IND = '" & ALTBELGEIND & "'")
            Catch ex As Exception

            End Try
        End If
        Try
            OleHelper.ExecSQL("DELETE FROM TBLCARIHAREKETLERI WHERE BELGEIND = '" & _BelgeIND & "' AND BELGETIPI = '" & _BelgeTipi & "'")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            ' For a Satış İrsaliyesi source, this finds only postings the earlier UPDATE did not
            ' move.
            OleHelper.ExecSQL("DELETE FROM TBLSTOKHAREKETLERI WHERE BELGEIND = '" & _BelgeIND & "' AND BELGETIPI = '" & _BelgeTipi & "'")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

End Class
