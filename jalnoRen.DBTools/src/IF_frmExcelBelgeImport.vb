' Imports an Excel sheet named FATURA as line items of one document. On load the user picks an
' .xlsx file, and ReadExcel shows its rows in the grid and keeps the path. After confirmation,
' EXCELSTOKAKTAR reads the sheet again. For each row it finds the stock by code or barcode,
' creating a stock card when none matches, then inserts a line into the document's HAREKET table.
' The public underscore fields carry the document's header values; nothing in this class sets
' them, and they are read during load and import.
Imports DevExpress.XtraSplashScreen

Partial Public Class IF_frmExcelBelgeImport
    ''' <summary>
    ''' One database connection, set up from the UDL file, shared by every query in EXCELSTOKAKTAR.
    ''' Each block opens it and closes it in both its success and catch paths, because opening an
    ''' already open connection throws.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
    Private filepath1 As String
    'Excel Belge Fiş Bilgileri Parametreleri
    Public _Tarih As Date
    Public _BelgeNo As String
    Public _IslemTipi As String
    Public _EvrakTipi As String
    Public _Sube As String
    Public _BelgeTipi As String
    Public _BelgeIND As Integer
    Public _CariIND As Integer

    ''' <summary>
    ''' On any failure, such as a missing FATURA sheet or an unreadable file, the catch shows the
    ''' message and closes the form.
    ''' </summary>
    Sub ReadExcel(ByVal filePath As String)
        Try
            Dim dt As New DataTable
            ' The ACE OLE DB provider with Excel 12.0 properties reads the .xlsx file, treating
            ' the sheet FATURA$ as a table whose first row gives the column names.
            Dim baglanti As New OleDb.OleDbConnection("provider=Microsoft.ACE.OLEDB.12.0;Data Source= " & filePath & "; Extended Properties=Excel 12.0;")
            Dim adaptor As New OleDb.OleDbDataAdapter("SELECT * FROM [FATURA$]", baglanti)

            ' Fill opens and closes the Excel connection itself.
            adaptor.Fill(dt)

            ' ReadExcel shows the rows, counts them and remembers the path. The rows are read
            ' again in EXCELSTOKAKTAR.
            EXCELGD.DataSource = dt
            Dim rowCount As Integer = dt.Rows.Count
            lblToplamKayitSayisi1.Text = dt.Rows.Count.ToString
            ' Starts the progress label at zero done, e.g. "0/12 Kayıt" for a twelve-row sheet.
            lblAktarimDurumu.Text = "0/" + dt.Rows.Count.ToString + " Kayıt"

            filepath1 = filePath
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Me.Close()
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub IF_frmExcelBelgeImport_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "XLSX Dosyası (*.xlsx*)|*.xlsx"
        ' Cancelling the dialog closes the form at once; FormClosing still sets the result to OK.
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim fileName As String = openFileDialog.FileName
            ReadExcel(fileName)
            lblBelgeTipi.Text = _BelgeTipi
        Else
            Me.Close()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim msg = MessageBox.Show("Aktarım Başlatılacak Emin misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msg = DialogResult.Yes Then
            ' The grid's row count is converted implicitly to an integer; EXCELSTOKAKTAR later
            ' resets Maximum to the row count of its own read of the sheet.
            ProgressBar1.Maximum = EXCELGW.DataRowCount.ToString()
            BackgroundWorker1.WorkerReportsProgress = True
            BackgroundWorker1.WorkerSupportsCancellation = True
            ' The import runs directly on the UI thread here, not through BackgroundWorker1.
            EXCELSTOKAKTAR()
        ElseIf msg = DialogResult.No Then
            Exit Sub
        End If


    End Sub

    Public Sub EXCELSTOKAKTAR()
        Try
            Try

                Try
                    ' Any error from closing the splash is swallowed, so the import goes on
                    ' whether or not a splash form is open.
                    SplashScreenManager.CloseForm()
                Catch ex As Exception
                End Try

                Dim baglantiString As New OleDb.OleDbConnection("provider=Microsoft.ACE.OLEDB.12.0;Data Source= " & filepath1 & "; Extended Properties=Excel 12.0;")
                Dim adaptor As New OleDb.OleDbDataAdapter("SELECT * FROM [FATURA$]", baglantiString)
                Dim tablo As New DataTable
                tablo = New DataTable("Hareket")
                ' The sheet is read from the file again rather than from the grid, so the rows
                ' imported are those in the file at this moment.
                adaptor.Fill(tablo)
                baglantiString.Close()
                baglantiString.Dispose()

                Dim KAYITSAY As Integer = 0

                For Each r As Object In tablo.Rows

                    KAYITSAY += 1

                    'Defaults
                    Dim PERAKENDE As Boolean = False

                    ' Each row starts from fresh defaults: quantity, prices, discounts and VAT 0,
                    ' multiplier 1, retail off, and no stock or unit IND.
                    Dim STOKKODU As String
                    Dim STOKADI As String
                    Dim BARKOD As String
                    Dim BIRIM As String
                    Dim KDV As Decimal = 0

                    Dim MIKTAR As Decimal = 0
                    Dim BIRIMFIYAT As Decimal = 0
                    Dim ISK1 As Decimal = 0
                    Dim ISK2 As Decimal = 0
                    Dim ISK3 As Decimal = 0

                    Dim SATISFIYATI1 As Decimal = 0
                    Dim SATISFIYATI2 As Decimal = 0
                    Dim SATISFIYATI3 As Decimal = 0
                    Dim ALISFIYATI As Decimal = 0
                    Dim MALIYET As Decimal = 0

                    Dim TARIH As Date
                    Dim CARPAN As Decimal = 1
                    Dim STOKIND As String = Nothing
                    Dim BIRIMIND As String = Nothing

                    Try
                        TARIH = _Tarih
                    Catch ex As Exception
                        TARIH = Date.Now.ToString
                    End Try



                    Dim EVRAKTIPI As String = _EvrakTipi
                    Dim ISLEMTIPI As String = _IslemTipi
                    Dim CARIIND As String = _CariIND
                    Dim BELGEIND As String = _BelgeIND
                    Dim SUBE As String = _Sube
                    Dim BELGENO As String = _BelgeNo

                    ' Any other operation type leaves PERAKENDE at its default, False; the flag is
                    ' used only when a new stock card is created.
                    If ISLEMTIPI = "Toptan" Then
                        PERAKENDE = False
                    ElseIf ISLEMTIPI = "Perakende" Then
                        PERAKENDE = True
                    End If

                    Try

                        Try
                            ' An empty cell reads as an empty string; a missing BARKOD column
                            ' throws and also gives "".
                            BARKOD = r("BARKOD").ToString()
                        Catch ex As Exception
                            BARKOD = ""
                        End Try

                        Try
                            ' The code is uppercased and apostrophes become spaces, e.g. "ab'c"
                            ' becomes "AB C". An empty or missing cell falls to the catch and
                            ' gives "".
                            STOKKODU = r("STOKKODU")
                            STOKKODU = STOKKODU.ToUpper
                            STOKKODU = STOKKODU.Replace("'", " ")
                        Catch ex As Exception
                            STOKKODU = ""
                        End Try

                        Try
                            STOKADI = r("MALINCINSI").ToString()
                            STOKADI = STOKADI.ToUpper
                            STOKADI = STOKADI.Replace("'", " ")
                        Catch ex As Exception
                            STOKADI = ""
                        End Try

                        Try
                            ' The "ADET" default applies only when the column is missing; an empty
                            ' cell gives "".
                            BIRIM = r("BIRIM").ToString()
                        Catch ex As Exception
                            BIRIM = "ADET"
                        End Try

                        Try
                            ' An empty or non-numeric cell makes Convert.ToDecimal throw, so the
                            ' default applies: 1 for MIKTAR and 0 for every other number.
                            BIRIMFIYAT = Convert.ToDecimal(r("BIRIMFIYAT").ToString())
                        Catch ex As Exception
                            BIRIMFIYAT = "0"
                        End Try

                        Try
                            MIKTAR = Convert.ToDecimal(r("MIKTAR").ToString())
                        Catch ex As Exception
                            MIKTAR = "1"
                        End Try

                        Try
                            KDV = Convert.ToDecimal(r("KDV").ToString())
                        Catch ex As Exception
                            KDV = "0"
                        End Try

                        Try
                            ISK1 = Convert.ToDecimal(r("ISK1").ToString())
                        Catch ex As Exception
                            ISK1 = "0"
                        End Try

                        Try
                            ISK2 = Convert.ToDecimal(r("ISK2").ToString())
                        Catch ex As Exception
                            ISK2 = "0"
                        End Try

                        Try
                            ISK3 = Convert.ToDecimal(r("ISK3").ToString())
                        Catch ex As Exception
                            ISK3 = "0"
                        End Try

                        Try
                            ALISFIYATI = Convert.ToDecimal(r("ALISFIYATI").ToString())
                        Catch ex As Exception
                            ALISFIYATI = "0"
                        End Try

                        Try
                            MALIYET = Convert.ToDecimal(r("MALIYET").ToString())
                        Catch ex As Exception
                            MALIYET = "0"
                        End Try

                        Try
                            SATISFIYATI1 = Convert.ToDecimal(r("SF1").ToString())
                        Catch ex As Exception
                            SATISFIYATI1 = "0"
                        End Try

                        Try
                            SATISFIYATI2 = Convert.ToDecimal(r("SF2").ToString())
                        Catch ex As Exception
                            SATISFIYATI2 = "0"
                        End Try

                        Try
                            SATISFIYATI3 = Convert.ToDecimal(r("SF3").ToString())
                        Catch ex As Exception
                            SATISFIYATI3 = "0"
                        End Try
                    Catch ex As Exception

                    End Try

                    Dim STOK_IND As String

                    Try
                        STOK_IND = "0"

                        ' Matches stocks by code or barcode, using only default units (VARSAYILAN
                        ' = 'True'), and returns a count per stock, unit, multiplier and barcode
                        ' group. Parameters are positional, so the code and barcode must be added
                        ' in this order. With several groups, the last row read wins.
                        Dim com = New OleDb.OleDbCommand("SELECT COUNT(STK.STOKKODU) AS SAYI,STK.IND AS STOKIND,BRM.IND AS BIRIMIND,BRM.CARPAN FROM TBLSTOK AS STK INNER JOIN TBLSTOKBIRIM AS BRM ON STK.IND = BRM.STOKIND WHERE VARSAYILAN = 'True' AND (STK.STOKKODU = ? OR BRM.BARKOD = ?) GROUP BY STK.IND,BRM.IND,BRM.CARPAN,BRM.BARKOD", cn)
                        com.Parameters.AddWithValue("STOKKODU", STOKKODU)
                        com.Parameters.AddWithValue("BARKOD", BARKOD)
                        cn.Open()
                        Dim oku = com.ExecuteReader
                        While oku.Read
                            ' STOK_IND takes the count, e.g. "1" for one match. It stays "0" when
                            ' nothing matches or when the query throws.
                            STOK_IND = oku("SAYI")
                            STOKIND = oku("STOKIND")
                            BIRIMIND = oku("BIRIMIND")
                            Try
                                CARPAN = Convert.ToDecimal(oku("CARPAN"))
                            Catch ex As Exception
                                CARPAN = 1
                            End Try
                        End While
                        cn.Close()

                    Catch ex As Exception
                        cn.Close()
                    End Try


                    ' "0" means no matching stock was found, so a new stock card is created from
                    ' the row's values.
                    If STOK_IND = "0" Then
                        Dim frm As New IF_frmStokKarti
                        Try
                            frm.IND.Text = "0"
                            frm.Show()
                            ' The returned string is used below as the new stock's IND when its
                            ' unit is looked up.
                            STOK_IND = Stok.YeniStokKart("Ticari Mal", STOKKODU, STOKADI, BARKOD, ALISFIYATI, "TL", KDV, KDV, PERAKENDE, SATISFIYATI1, "TL", SATISFIYATI2, "TL", SATISFIYATI3, "TL", 1, BIRIM, "Ana Birim", "", "", "", "", "", "", "", False)
                            ' YeniStokKart gives its error as "0 - " and the message instead of throwing.
                            If STOK_IND.StartsWith("0 - ") Then Throw New Exception(STOK_IND)
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                            ' A failed creation shows the message and skips the row entirely: no
                            ' line is inserted and the progress display is not updated. Finally
                            ' still closes the card form.
                            Continue For
                        Finally
                            frm.Close()
                        End Try

                        'Birim boş olabilir
                        Try
                            ' Finds the new stock's default unit whose name equals BIRIM. If none
                            ' matches, STOKIND and BIRIMIND stay Nothing and are inserted as empty
                            ' strings.
                            Dim com1 = New OleDb.OleDbCommand("SELECT STK.IND AS STOKIND,BRM.IND AS BIRIMIND,BRM.CARPAN FROM TBLSTOK AS STK INNER JOIN TBLSTOKBIRIM AS BRM ON STK.IND = BRM.STOKIND WHERE VARSAYILAN = 'True' AND STK.IND = ? AND BRM.BIRIMADI = ?", cn)
                            com1.Parameters.AddWithValue("STOKIND", If(STOK_IND, ""))
                            com1.Parameters.AddWithValue("BIRIMADI", BIRIM)
                            cn.Open()
                            Dim oku1 = com1.ExecuteReader
                            While oku1.Read
                                STOKIND = oku1("STOKIND")
                                BIRIMIND = oku1("BIRIMIND")
                                Try
                                    CARPAN = Convert.ToDecimal(oku1("CARPAN"))
                                Catch ex As Exception
                                    CARPAN = 1
                                End Try
                            End While
                            cn.Close()
                        Catch ex As Exception
                            cn.Close()
                        End Try

                    End If

                    Try
                        cn.Open()
                        ' The table name is "TBL", then the result of Belge.BelgeTipi_TABLO for
                        ' _BelgeTipi, then "HAREKET". The unit name is always stored as 'ADET',
                        ' and fixed zeros fill the charge and net columns. GETDATE() stamps the
                        ' creation time on the database side.
                        Dim com2 As New OleDb.OleDbCommand("INSERT INTO TBL" & Belge.BelgeTipi_TABLO(_BelgeTipi) & "HAREKET " &
                                                                   "(BELGEIND,STOKIND,BIRIMIND,BARKOD,STOKKODU,MALINCINSI,KDV,MIKTAR,BIRIM,BIRIMFIYAT,TUTAR,ISK1,ISK2,ISK3,OPSIYON,INDIRIM,MASRAF,MASRAFKDV,ALISFIYATI,GERCEKTOPLAM,NETFIYAT,SF1,SF2,SF3,CREDATE,CREUSER,ACIKLAMA,BIRIMMIKTAR) " &
                                                                   "VALUES (?,?,?,?,?,?,?,?,'ADET',?,?,?,?,?,?,'0','0','0',?,'0','0',?,?,?,GETDATE(),?,'',?)", cn)

                        ' OLE DB parameters bind by position, not by name. These 20 additions must
                        ' keep the order of the 20 ? marks in the VALUES list.
                        com2.Parameters.AddWithValue("BELGEIND", BELGEIND)
                        com2.Parameters.AddWithValue("STOKIND", If(STOKIND, ""))
                        com2.Parameters.AddWithValue("BIRIMIND", If(BIRIMIND, ""))
                        com2.Parameters.AddWithValue("BARKOD", BARKOD)
                        com2.Parameters.AddWithValue("STOKKODU", STOKKODU)
                        com2.Parameters.AddWithValue("MALINCINSI", STOKADI)

                        com2.Parameters.AddWithValue("KDV", KDV)
                        com2.Parameters.AddWithValue("MIKTAR", MIKTAR)
                        com2.Parameters.AddWithValue("BIRIMFIYAT", BIRIMFIYAT)
                        ' The amount is quantity times unit price, with no discount applied: 3 ×
                        ' 12.50 gives 37.50.
                        com2.Parameters.AddWithValue("TUTAR", MIKTAR * BIRIMFIYAT)

                        com2.Parameters.AddWithValue("ISK1", ISK1)
                        com2.Parameters.AddWithValue("ISK2", ISK2)
                        com2.Parameters.AddWithValue("ISK3", ISK3)
                        com2.Parameters.AddWithValue("OPSIYON", "0")

                        com2.Parameters.AddWithValue("ALISFIYATI", ALISFIYATI)

                        com2.Parameters.AddWithValue("SF1", SATISFIYATI1)
                        com2.Parameters.AddWithValue("SF2", SATISFIYATI2)
                        com2.Parameters.AddWithValue("SF3", SATISFIYATI3)
                        com2.Parameters.AddWithValue("CREUSER", If(OleHelper.UserName, ""))
                        ' The unit multiplier from the lookups, or 1 when none was found, goes
                        ' into BIRIMMIKTAR.
                        com2.Parameters.AddWithValue("BIRIMMIKTAR", CARPAN)

                        com2.ExecuteNonQuery()
                        cn.Close()
                    Catch ex As Exception
                        cn.Close()
                        ' A failed insert shows the message and the loop moves on to the next row.
                        MessageBox.Show(ex.Message)
                    End Try

                    Dim HAREKET_IND As String

                    Try
                        cn.Open()
                        ' Reads the highest IND among this document's lines, which is the line
                        ' with the largest IND for BELGEIND.
                        Dim com = New OleDb.OleDbCommand("SELECT TOP 1 IND FROM TBL" & Belge.BelgeTipi_TABLO(_BelgeTipi) & "HAREKET WHERE BELGEIND = ? ORDER BY IND DESC", cn)
                        com.Parameters.AddWithValue("BELGEIND", BELGEIND)
                        Dim oku = com.ExecuteReader
                        While oku.Read
                            HAREKET_IND = oku("IND")
                        End While
                        cn.Close()
                    Catch ex As Exception
                        cn.Close()
                    End Try


                    Try
                        ' Shows the rows processed so far over the total, e.g. "4/12 Kayıt", and
                        ' moves the bar to the same count.
                        lblAktarimDurumu.Text = KAYITSAY.ToString() & "/" + tablo.Rows.Count.ToString() & " Kayıt"
                        ProgressBar1.Maximum = tablo.Rows.Count
                        ProgressBar1.Value = KAYITSAY

                    Catch ex As Exception

                    End Try


                Next

                Try
                    SplashScreenManager.CloseForm()
                Catch ex As Exception
                End Try

                ' Closes the form once all rows are processed; the underscore fields and the grid
                ' are not reset.
                Me.Close()

            Catch ex As Exception
                Try
                    SplashScreenManager.CloseForm()
                Catch exx As Exception
                End Try
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            Try
                SplashScreenManager.CloseForm()
            Catch exx As Exception
            End Try
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        EXCELSTOKAKTAR()
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The reported value is used as the bar's position unchanged, so a value above
        ' ProgressBar1.Maximum would throw.
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    End Sub

    Private Sub IF_frmExcelBelgeImport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every close reports OK, including a cancelled file dialog, a failed read and the close
        ' button, so a caller cannot use DialogResult to tell whether an import took place.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
