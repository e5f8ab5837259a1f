' Backs a form that adds a new unit row to TBLSTOKBIRIM for a stock item, or edits an existing one
' when BIRIMIND holds anything other than "0". On load it fills the price-name, unit and currency
' lists from the database and applies per-user registry defaults; when editing, it then reads the
' saved row back into the controls. Saving first counts other rows that already use the typed
' barcode, then calls BIRIMEKLE or BIRIMGUNCELLE, which write every control value and close the
' form on success. Each database step gets its own connection from GetCn and opens and closes it
' around one command. Barcode edits pick a symbology from the code length, dimension edits
' recompute area and volume, and btnHesapla derives the three sale prices from the purchase price.
Imports Microsoft.Win32
Imports DevExpress.XtraPrinting.BarCode
Partial Public Class IF_frmYeniBirim

    ''' <summary>
    ''' Holds the last check-digit-completed code that EAN13HESAPLA got from the EAN-13 generator;
    ''' it is written there and shown in a message box.
    ''' </summary>
    Private DOGRUBARKOD As String
    ''' <summary>
    ''' Returns an unopened connection built from the UDL file path, so each caller must Open and
    ''' Close it around its own command.
    ''' </summary>
    Private Shared Function GetCn() As OleDb.OleDbConnection
        Dim cn As New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim cmd As New OleDb.OleDbCommand
        Return cn
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Writes all editable fields back to the TBLSTOKBIRIM row whose IND is in BIRIMIND, and closes
    ''' the form only if the update succeeds.
    ''' </summary>
    Sub BIRIMGUNCELLE()
        Dim cn As OleDb.OleDbConnection = GetCn()
        Dim sql As String
        Try
            Dim cmd As New OleDb.OleDbCommand(sql, cn)
            ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls
            ' below must stay in exactly this column order, with IND last for the WHERE clause.
            sql = "UPDATE TBLSTOKBIRIM SET" & " MALIYET = ?," & "FIYATADI = ?," & "BIRIMADI = ?,CARPAN = ?,ALISFIYATI = ?,ALISFIYATIPB = ?,ALISKDV = ?,SATISKDV = ?,KDVDAHIL = ?,SATISFIYATI1 = ?,SATISFIYATI2 = ?,SATISFIYATI3 = ?,SATISFIYATI1PB = ?,SATISFIYATI2PB = ?,SATISFIYATI3PB = ?,BARKODSTD = ?,BARKOD = ?,YUKSEKLIK = ?,EN = ?,BOY = ?,AGIRLIK = ?,ALAN = ?,HACIM = ?" & " WHERE IND = ?"

            ' Convert.ToDecimal throws on empty or non-numeric text, which jumps to the Catch,
            ' shows the message and leaves the form open with nothing written.
            cmd.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
            cmd.Parameters.AddWithValue("FIYATADI", txtFiyatAdi.Text)
            cmd.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
            cmd.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
            cmd.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
            cmd.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
            cmd.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
            cmd.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
            ' KDVDAHIL is stored as the text "True" or "False", the same form BIRIMEKLE writes and
            ' the Load handler reads back from the registry.
            cmd.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
            cmd.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
            cmd.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
            cmd.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
            cmd.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
            cmd.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
            cmd.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
            cmd.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
            cmd.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
            cmd.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
            cmd.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
            cmd.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
            cmd.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
            cmd.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
            cmd.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
            cmd.Parameters.AddWithValue("IND", BIRIMIND.Text)


            cn.Open()
            ' The SQL text is assigned here, after the parameters are added, so the command text
            ' is set before ExecuteNonQuery runs.
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
            cn.Close()
            Me.Close()

        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a new unit row for the stock item in STOKIND and closes the form on success; any
    ''' conversion or database error shows its message and keeps the form open.
    ''' </summary>
    Sub BIRIMEKLE()

        Dim cn As OleDb.OleDbConnection = GetCn()
        Dim sql As String
        Try
            Dim cmd As New OleDb.OleDbCommand(sql, cn)

            ' VARSAYILAN is written as the literal 'False', so a unit added here is never inserted
            ' as the default; the 24 placeholders match the 24 AddWithValue calls below in order.
            sql = "INSERT INTO TBLSTOKBIRIM ([MALIYET],[FIYATADI],[STOKIND] ,[VARSAYILAN] ,[BIRIMADI], [CARPAN], [ALISFIYATI], [ALISFIYATIPB], [ALISKDV], [SATISKDV], [KDVDAHIL], [SATISFIYATI1], [SATISFIYATI2], [SATISFIYATI3], [SATISFIYATI1PB], [SATISFIYATI2PB], [SATISFIYATI3PB], [BARKODSTD], [BARKOD], [YUKSEKLIK], [EN], [BOY], [AGIRLIK], [ALAN], [HACIM]) VALUES (?,?,?,'False',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"


            cmd.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
            cmd.Parameters.AddWithValue("FIYATADI", txtFiyatAdi.Text)
            cmd.Parameters.AddWithValue("STOKIND", STOKIND.Text)
            cmd.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
            cmd.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
            cmd.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
            cmd.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
            cmd.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
            cmd.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
            cmd.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
            cmd.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
            cmd.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
            cmd.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
            cmd.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
            cmd.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
            cmd.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
            cmd.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
            cmd.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
            cmd.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
            cmd.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
            cmd.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
            cmd.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
            cmd.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
            cmd.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))


            cn.Open()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
            cn.Close()
            Me.Close()

        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Save button: BIRIMIND "0" means a new unit and leads to BIRIMEKLE; any other value means an
    ''' edit and leads to BIRIMGUNCELLE. Both paths are blocked only by a non-empty barcode that the
    ''' count query finds already in use.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click


        Dim cn As OleDb.OleDbConnection = GetCn()
        Dim rdr As OleDb.OleDbDataReader
        ' Kept as a string so it can be compared with "0" below; the COUNT result from the reader
        ' is converted into it implicitly.
        Dim barkod_kontrol As String = "0"

        If BIRIMIND.Text = "0" Then

            Try
                cn.Open()
                ' For a new unit, any existing row with the same barcode counts as a clash,
                ' whatever stock item it belongs to.
                Dim cmk As New OleDb.OleDbCommand("SELECT COUNT(BARKOD) AS SAYI FROM TBLSTOKBIRIM WHERE BARKOD = ?", cn)
                cmk.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                rdr = cmk.ExecuteReader
                While rdr.Read
                    barkod_kontrol = rdr("SAYI")
                End While
                cn.Close()
            Catch ex As Exception
                cn.Close()
                MessageBox.Show(ex.Message)
            End Try

            If barkod_kontrol = "0" Then
                BIRIMEKLE()
            Else
                ' An empty barcode may match many rows that also have no barcode, so a blank code
                ' is saved even when the count is not zero.
                If TXT_BARKOD.Text = "" Then
                    BIRIMEKLE()
                Else
                    MessageBox.Show("Bu Barkod Daha Önce Başka Bir Birimde Kullanılmış! Farklı Bir Barkodla Tekrar Deneyiniz.", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If

        Else

            Try
                cn.Open()
                ' For an edit, rows of the same stock item are excluded from the count, so the
                ' unit can keep its own barcode; for example, a code used only by sibling units of
                ' this STOKIND gives 0 and the update goes ahead.
                Dim cmk As New OleDb.OleDbCommand("SELECT COUNT(BARKOD) AS SAYI FROM TBLSTOKBIRIM WHERE BARKOD = ? AND STOKIND NOT IN (?)", cn)
                cmk.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                cmk.Parameters.AddWithValue("STOKIND", STOKIND.Text)
                rdr = cmk.ExecuteReader
                While rdr.Read
                    barkod_kontrol = rdr("SAYI")
                End While
                cn.Close()
            Catch ex As Exception
                cn.Close()
                MessageBox.Show(ex.Message)
            End Try

            If barkod_kontrol = "0" Then
                BIRIMGUNCELLE()
            Else
                If TXT_BARKOD.Text = "" Then
                    BIRIMGUNCELLE()
                Else
                    MessageBox.Show("Bu Barkod Daha Önce Başka Bir Birimde Kullanılmış! Farklı Bir Barkodla Tekrar Deneyiniz.", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads the saved unit row matching both STOKIND and BIRIMIND into the controls; if several
    ''' rows match, the last one read wins.
    ''' </summary>
    Sub ESKIBILGILERIGETIR()
        Dim cn As OleDb.OleDbConnection = GetCn()
        Dim rdr As OleDb.OleDbDataReader

        Try
            cn.Open()
            Dim cmd As New OleDb.OleDbCommand("select * from TBLSTOKBIRIM WHERE STOKIND = ? AND IND = ?", cn)
            cmd.Parameters.AddWithValue("STOKIND", STOKIND.Text)
            cmd.Parameters.AddWithValue("IND", BIRIMIND.Text)
            rdr = cmd.ExecuteReader
            Do While rdr.Read
                ' Each field is wrapped on its own so that a column that cannot be assigned, such
                ' as a DBNull value, leaves that control at its earlier value while the remaining
                ' fields still load.
                Try : txtFiyatAdi.Text = rdr("FIYATADI") : Catch ex As Exception : End Try
                Try : TXT_BIRIMADI.Text = rdr("BIRIMADI") : Catch ex As Exception : End Try
                Try : TXT_CARPAN.Text = rdr("CARPAN") : Catch ex As Exception : End Try
                Try : TXT_ALISFIYATI.Text = rdr("ALISFIYATI") : Catch ex As Exception : End Try
                Try : TXT_ALISFIYATIPB.Text = rdr("ALISFIYATIPB") : Catch ex As Exception : End Try
                Try : TXT_ALISKDVORANI.Text = rdr("ALISKDV") : Catch ex As Exception : End Try
                Try : TXT_SATISKDVORANI.Text = rdr("SATISKDV") : Catch ex As Exception : End Try
                Try : TXT_KDVDAHIL.Checked = rdr("KDVDAHIL") : Catch ex As Exception : End Try
                Try : TXT_SATISFIYATI1.Text = rdr("SATISFIYATI1") : Catch ex As Exception : End Try
                Try : TXT_SATISFIYATI2.Text = rdr("SATISFIYATI2") : Catch ex As Exception : End Try
                Try : TXT_SATISFIYATI3.Text = rdr("SATISFIYATI3") : Catch ex As Exception : End Try
                Try : TXT_SATISFIYATI1PB.Text = rdr("SATISFIYATI1PB") : Catch ex As Exception : End Try
                Try : TXT_SATISFIYATI2PB.Text = rdr("SATISFIYATI2PB") : Catch ex As Exception : End Try
                Try : TXT_SATISFIYATI3PB.Text = rdr("SATISFIYATI3PB") : Catch ex As Exception : End Try
                Try : TXT_BARKODSTD.Text = rdr("BARKODSTD") : Catch ex As Exception : End Try
                Try : TXT_BARKOD.Text = rdr("BARKOD") : Catch ex As Exception : End Try
                Try : TXT_YUKSEKLIK.Text = rdr("YUKSEKLIK") : Catch ex As Exception : End Try
                Try : TXT_EN.Text = rdr("EN") : Catch ex As Exception : End Try
                Try : TXT_BOY.Text = rdr("BOY") : Catch ex As Exception : End Try
                Try : TXT_AGIRLIK.Text = rdr("AGIRLIK") : Catch ex As Exception : End Try
                Try : TXT_ALAN.Text = rdr("ALAN") : Catch ex As Exception : End Try
                Try : TXT_HACIM.Text = rdr("HACIM") : Catch ex As Exception : End Try
                Try : txtMaliyet.Text = rdr("MALIYET") : Catch ex As Exception : End Try

            Loop
            cn.Close()

            ' The row named "Ana Birim" has its price name, unit name and multiplier locked, while
            ' every other row re-enables them, so reopening the form with another unit restores
            ' editing.
            If txtFiyatAdi.Text = "Ana Birim" Then
                txtFiyatAdi.Enabled = False
                TXT_CARPAN.Enabled = False
                TXT_BIRIMADI.Enabled = False
            Else
                txtFiyatAdi.Enabled = True
                TXT_CARPAN.Enabled = True
                TXT_BIRIMADI.Enabled = True
            End If
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears and refills the unit-name list from TBLBIRIMTANIMLARI, so the list holds exactly the
    ''' current table rows with no duplicates from earlier loads.
    ''' </summary>
    Sub BIRIMLERIYENILE()
        Dim cn As OleDb.OleDbConnection = GetCn()
        Dim rdr As OleDb.OleDbDataReader
        Try

            cn.Open()
            TXT_BIRIMADI.Properties.Items.Clear()
            Dim cmd As New OleDb.OleDbCommand("select * from TBLBIRIMTANIMLARI", cn)
            rdr = cmd.ExecuteReader
            Do While rdr.Read
                TXT_BIRIMADI.Properties.Items.Add(rdr("BIRIMADI"))
            Loop
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' The lists must be filled before SelectedIndex is set, and the registry defaults come after
    ''' them so they override the first-item selections. An edited unit is read again last.
    ''' </summary>
    Private Sub frmStokYeniBirimEkle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ComboBox Fiyat Tanımlarında Fiyat Adlarını Listeleme Bölümü

        Dim cn As OleDb.OleDbConnection = GetCn()
        ' These reads sit outside any Try, so a connection or query failure here ends the Load
        ' handler with an unhandled exception.
        Dim rdr As OleDb.OleDbDataReader
        cn.Open()
        Dim cmd As New OleDb.OleDbCommand("select * from TBLFIYATADITANIMLARI", cn)
        rdr = cmd.ExecuteReader
        Do While rdr.Read
            txtFiyatAdi.Properties.Items.Add(rdr("FIYATADI"))
        Loop
        cn.Close()
        ' The string "0" is converted to index 0, selecting the first price name; an empty table
        ' leaves no item 0, and setting the index then throws.
        txtFiyatAdi.SelectedIndex = "0"

        cn.Open()
        Dim cmda As New OleDb.OleDbCommand("select * from TBLBIRIMTANIMLARI", cn)
        rdr = cmda.ExecuteReader
        Do While rdr.Read
            TXT_BIRIMADI.Properties.Items.Add(rdr("BIRIMADI"))
        Loop
        cn.Close()
        ' Selecting an index raises TXT_BIRIMADI_SelectedIndexChanged, which fills TXT_CARPAN from
        ' the first unit's definition.
        TXT_BIRIMADI.SelectedIndex = "0"

        cn.Open()
        Dim cmd2 As New OleDb.OleDbCommand("select * from TBLDOVIZLER", cn)
        rdr = cmd2.ExecuteReader
        Do While rdr.Read
            ' The same currency symbol is added to all four currency lists so their indexes line
            ' up, and index 0 is then the first row of TBLDOVIZLER in each of them.
            TXT_ALISFIYATIPB.Properties.Items.Add(rdr("DOVIZSEMBOLU"))
            TXT_SATISFIYATI1PB.Properties.Items.Add(rdr("DOVIZSEMBOLU"))
            TXT_SATISFIYATI2PB.Properties.Items.Add(rdr("DOVIZSEMBOLU"))
            TXT_SATISFIYATI3PB.Properties.Items.Add(rdr("DOVIZSEMBOLU"))
        Loop
        cn.Close()

        TXT_ALISFIYATIPB.SelectedIndex = "0"
        TXT_SATISFIYATI1PB.SelectedIndex = "0"
        TXT_SATISFIYATI2PB.SelectedIndex = "0"
        TXT_SATISFIYATI3PB.SelectedIndex = "0"

        Try
            ' OpenSubKey returns Nothing when the key is missing, and GetValue returns Nothing for
            ' a missing value. Either case makes ToString throw, so the defaults read up to that
            ' point stay applied, the rest are skipped, and the message is shown.
            Using stokAyar As RegistryKey = Registry.CurrentUser.OpenSubKey("ILKDESK\StokAyar")
                TXT_BIRIMADI.Text = stokAyar.GetValue("BIRIM").ToString()
                TXT_SATISFIYATI1PB.Text = stokAyar.GetValue("SF1PB").ToString()
                TXT_SATISFIYATI2PB.Text = stokAyar.GetValue("SF2PB").ToString()
                TXT_SATISFIYATI3PB.Text = stokAyar.GetValue("SF3PB").ToString()
                TXT_ALISKDVORANI.Text = stokAyar.GetValue("ALISKDVORANI").ToString()
                TXT_SATISKDVORANI.Text = stokAyar.GetValue("SATISKDVORANI").ToString()
                ' The stored text is converted implicitly to Boolean, so only values that parse as
                ' Boolean, such as "True" or "False", reach the check box without throwing.
                TXT_KDVDAHIL.Checked = stokAyar.GetValue("KDVDAHIL").ToString()
                txtFiyatAdi.Text = stokAyar.GetValue("FIYATADI").ToString()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If BIRIMIND.Text <> "0" Then ESKIBILGILERIGETIR()
    End Sub

    ''' <summary>
    ''' Recomputes TXT_ALAN and TXT_HACIM from width, length and height. Any text that CDbl cannot
    ''' read, including one empty field while the others are filled, lands in the Catch and shows
    ''' "0".
    ''' </summary>
    Sub ALANHACIMHESAPLA()
        Try
            If TXT_EN.Text = "" And TXT_BOY.Text = "" Then
                TXT_ALAN.Text = "0"
            Else
                ' All three dimensions are multiplied and divided by 3000, then shown with two
                ' decimals; for example EN 30, BOY 20 and YUKSEKLIK 10 give 6000 / 3000 = 2.00.
                TXT_ALAN.Text = (CDbl(TXT_EN.Text) * CDbl(TXT_BOY.Text) * CDbl(TXT_YUKSEKLIK.Text) / 3000).ToString("n2")
            End If
        Catch
            TXT_ALAN.Text = "0"
        End Try

        Try
            If TXT_EN.Text = "" And TXT_BOY.Text = "" And TXT_YUKSEKLIK.Text = True Then
                TXT_HACIM.Text = "0"
            Else
                ' The same product is divided by 1000000, so 30 × 20 × 10 = 6000 gives 0.006,
                ' which the "n2" format rounds to 0.01.
                TXT_HACIM.Text = (CDbl(TXT_EN.Text) * CDbl(TXT_BOY.Text) * CDbl(TXT_YUKSEKLIK.Text) / 1000000).ToString("n2")
            End If
        Catch
            TXT_HACIM.Text = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Lets the DevExpress EAN-13 generator produce the final printed text for the typed code,
    ''' stores it in DOGRUBARKOD and shows it in a message box on every call.
    ''' </summary>
    Sub EAN13HESAPLA()
        Dim bcc As DevExpress.XtraEditors.BarCodeControl = New DevExpress.XtraEditors.BarCodeControl()
        bcc.Symbology = New EAN13Generator()
        bcc.Text = TXT_BARKOD.Text
        DOGRUBARKOD = bcc.Symbology.GetFinalText(TXT_BARKOD.Text)
        MsgBox(DOGRUBARKOD)
    End Sub

    ''' <summary>
    ''' Runs on every barcode edit. It shows the digit count, mirrors the code into the preview
    ''' control, picks a symbology by length, and then swaps the status image.
    ''' </summary>
    Private Sub TXT_BARKOD_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_BARKOD.EditValueChanged

        Try
            lblBarkodHaneSayisi.Text = TXT_BARKOD.Text.Length.ToString

            BarkodResim.Text = TXT_BARKOD.Text
            ' Code 128 is set first as the fallback; the length checks below run in order, and a
            ' later match overwrites an earlier one.
            TXT_BARKODSTD.Text = "Code 128"
            BarkodResim.Symbology = New Code128Generator
            If TXT_BARKOD.Text.Length.ToString = "13" Then
                TXT_BARKODSTD.Text = "Ean 13"
                BarkodResim.Symbology = New EAN13Generator
                ' Because this runs inside the edit handler, every 13-character value, whether
                ' typed or pasted, pops up the generator's final text.
                EAN13HESAPLA()
            End If

            If TXT_BARKOD.Text.Length.ToString = "8" Then
                TXT_BARKODSTD.Text = "Ean 8"
                BarkodResim.Symbology = New EAN8Generator
            End If

            ' Length is compared as a number here. Empty input and lengths under 8 select Code
            ' 128. Lengths 9, 11 and 12 match no branch and keep the Code 128 set above.
            If TXT_BARKOD.Text.Length.ToString < 8 Then
                TXT_BARKODSTD.Text = "Code 128"
                BarkodResim.Symbology = New Code128Generator
            End If

            ' Codes longer than 13 characters go back to Code 128, since none of the EAN or UPC
            ' branches above covers them.
            If TXT_BARKOD.Text.Length.ToString > 13 Then
                TXT_BARKODSTD.Text = "Code 128"
                BarkodResim.Symbology = New Code128Generator
            End If

            ' A 10-character code is shown as UPC, overwriting the Code 128 fallback from the
            ' start of the handler.
            If TXT_BARKOD.Text.Length.ToString = "10" Then
                TXT_BARKODSTD.Text = "UPC"
                BarkodResim.Symbology = New UPCAGenerator
            End If
        Catch ex As Exception
        End Try

        Try

            ' The old image is kept so it can be released once the new one is set; Image.FromFile
            ' resolves its relative path against the process's current directory.
            Dim eskiResim As Image = BarkodStatus.BackgroundImage
            If BarkodResim.Text = TXT_BARKOD.Text Then
                BarkodStatus.BackgroundImage = Image.FromFile("Object\images\barcodecheck.png")
            Else
                BarkodStatus.BackgroundImage = Image.FromFile("Object\images\barcodenotcheck.png")
            End If
            ' Dispose runs only when a previous image existed and is not the one now shown, so the
            ' displayed image is never disposed.
            If eskiResim IsNot Nothing AndAlso eskiResim IsNot BarkodStatus.BackgroundImage Then eskiResim.Dispose()

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Height, width, length and weight edits all call ALANHACIMHESAPLA; weight is not used in that
    ''' calculation, so a weight edit only recomputes from the current dimensions.
    ''' </summary>
    Private Sub TXT_YUKSEKLIK_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_YUKSEKLIK.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub

    Private Sub TXT_EN_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_EN.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub

    Private Sub TXT_BOY_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_BOY.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub

    Private Sub TXT_AGIRLIK_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_AGIRLIK.EditValueChanged
        ALANHACIMHESAPLA()
    End Sub

    ''' <summary>
    ''' Derives three sale prices from the purchase price and the three margin rates. When
    ''' VAT-inclusive is checked, the sales VAT is added on top of the marked-up price; otherwise
    ''' only the margin is added.
    ''' </summary>
    Private Sub btnHesapla_Click(sender As Object, e As EventArgs) Handles btnHesapla.Click
        Dim KAR1 As Decimal
        Dim KAR2 As Decimal
        Dim KAR3 As Decimal

        Dim KARALIS1 As Decimal
        Dim KARALIS2 As Decimal
        Dim KARALIS3 As Decimal

        Dim SATISFIYATI1 As Decimal
        Dim SATISFIYATI2 As Decimal
        Dim SATISFIYATI3 As Decimal


        If TXT_KDVDAHIL.Checked = True Then
            ' Worked example: purchase 100, margin 20 and sales VAT 18 give KAR1 = 20 and KARALIS1
            ' = 120. KDV is 120 × 18 / 100 = 21.6, so SATISFIYATI1 = 141.6.
            KAR1 = CDbl(TXT_ALISFIYATI.Text) * CDbl(TXT_KARORANI1.Text) / 100
            KARALIS1 = CDbl(TXT_ALISFIYATI.Text) + Convert.ToDouble(KAR1)
            ' The Double results of the CDbl arithmetic are converted implicitly into Decimal
            ' variables, and then into text for the price boxes.
            Dim KDV As Decimal = Convert.ToDouble(KARALIS1) * CDbl(TXT_SATISKDVORANI.Text) / 100
            SATISFIYATI1 = KARALIS1 + KDV
            TXT_SATISFIYATI1.Text = SATISFIYATI1

            KAR2 = CDbl(TXT_ALISFIYATI.Text) * CDbl(TXT_KARORANI2.Text) / 100
            KARALIS2 = CDbl(TXT_ALISFIYATI.Text) + Convert.ToDouble(KAR2)
            Dim KDV2 As Decimal = Convert.ToDouble(KARALIS2) * CDbl(TXT_SATISKDVORANI.Text) / 100
            SATISFIYATI2 = KARALIS2 + KDV2
            TXT_SATISFIYATI2.Text = SATISFIYATI2

            KAR3 = CDbl(TXT_ALISFIYATI.Text) * CDbl(TXT_KARORANI3.Text) / 100
            KARALIS3 = CDbl(TXT_ALISFIYATI.Text) + Convert.ToDouble(KAR3)
            Dim KDV3 As Decimal = Convert.ToDouble(KARALIS3) * CDbl(TXT_SATISKDVORANI.Text) / 100
            SATISFIYATI3 = KARALIS3 + KDV3
            TXT_SATISFIYATI3.Text = SATISFIYATI3

        Else

            ' Without VAT the same inputs stop at the marked-up price: 100 + 100 × 20 / 100 = 120
            ' is written to TXT_SATISFIYATI1.
            KAR1 = CDbl(TXT_ALISFIYATI.Text) * CDbl(TXT_KARORANI1.Text) / 100
            SATISFIYATI1 = CDbl(TXT_ALISFIYATI.Text) + Convert.ToDouble(KAR1)
            TXT_SATISFIYATI1.Text = SATISFIYATI1

            KAR2 = CDbl(TXT_ALISFIYATI.Text) * CDbl(TXT_KARORANI2.Text) / 100
            SATISFIYATI2 = CDbl(TXT_ALISFIYATI.Text) + Convert.ToDouble(KAR2)
            TXT_SATISFIYATI2.Text = SATISFIYATI2

            KAR3 = CDbl(TXT_ALISFIYATI.Text) * CDbl(TXT_KARORANI3.Text) / 100
            SATISFIYATI3 = CDbl(TXT_ALISFIYATI.Text) + Convert.ToDouble(KAR3)
            TXT_SATISFIYATI3.Text = SATISFIYATI3

        End If

    End Sub

    ''' <summary>
    ''' Computes the EAN check digit for a 7-digit code when eanType is 8, or a 12-digit code when
    ''' eanType is 13. It appends the digit to TXT_BARKOD and returns it; a wrong length, non-digit
    ''' text or any other error ends in the empty Catch, and the function then returns Nothing.
    ''' </summary>
    Private Function EAN_Checksum8(ByVal EAN_Barcode As String, Optional ByVal eanType As Integer = 8) As String
        Try
            Dim weightOdd As Integer = 0, weightEven As Integer = 0 'Weights of the EAN digit (1 or 3)
            Dim useWeightOdd As Boolean = True


            Select Case eanType
                Case 8
                    If Not EAN_Barcode.Length = 7 Then Throw New Exception 'Bad EAN code length!
                    weightOdd = 3
                    weightEven = 1

                    ' For EAN-8 the rightmost digit gets weight 3 and the weights then alternate
                    ' 3, 1, 3. For example, 9638507 read right to left gives 21+0+15+8+9+6+27 =
                    ' 86, and 10 − 6 = 4.
                    useWeightOdd = True

                Case 13
                    If Not EAN_Barcode.Length = 12 Then Throw New Exception 'Bad EAN code length!
                    weightOdd = 1
                    weightEven = 3

                    ' For EAN-13 useWeightOdd starts False, so the rightmost digit also takes
                    ' weight 3 through weightEven, and the weights alternate 3, 1 from the right.
                    useWeightOdd = False

                Case Else
                    'Invalid EAN type!
                    Throw New Exception
            End Select
            'Barcode should contain nothign but digits
            Dim sum As Integer = 0
            Dim test As Long = 0
            ' Long.TryParse rejects non-numeric text before the digit loop, but a leading sign
            ' still parses, and the later Integer.Parse of that character throws into the Catch.
            If Long.TryParse(EAN_Barcode, test) = True Then
                For Each i As String In EAN_Barcode.Reverse 'calculate from right to left
                    If useWeightOdd = True Then
                        sum += Integer.Parse(i) * weightOdd
                    Else
                        sum += Integer.Parse(i) * weightEven
                    End If

                    useWeightOdd = Not useWeightOdd 'Flip employed weights
                Next
                ' When the weighted sum is a multiple of 10 this gives 10; the two-digit check
                ' below turns that into 0, so the result always stays a single digit.
                sum = 10 - (sum Mod 10)
            Else
                Throw New Exception
            End If
            If sum.ToString.Length = "2" Then
                sum = "0"
            End If

            ' Appending to TXT_BARKOD changes its edit value, so TXT_BARKOD_EditValueChanged runs
            ' again with the 8- or 13-character code and picks the matching EAN symbology.
            TXT_BARKOD.Text = TXT_BARKOD.Text & sum.ToString

            Return sum.ToString
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Has the same body as EAN_Checksum8 and only a different default eanType. Worked example:
    ''' 400638133393 weighted 3, 1 from the right sums to 89, so the check digit is 10 − 9 = 1,
    ''' giving 4006381333931.
    ''' </summary>
    Private Function EAN_Checksum13(ByVal EAN_Barcode As String, Optional ByVal eanType As Integer = 13) As String
        Try
            Dim weightOdd As Integer = 0, weightEven As Integer = 0 'Weights of the EAN digit (1 or 3)
            Dim useWeightOdd As Boolean = True


            Select Case eanType
                Case 8
                    If Not EAN_Barcode.Length = 7 Then Throw New Exception 'Bad EAN code length!
                    weightOdd = 3
                    weightEven = 1

                    useWeightOdd = True

                Case 13

                    If Not EAN_Barcode.Length = 12 Then Throw New Exception 'Bad EAN code length!
                    weightOdd = 1
                    weightEven = 3

                    useWeightOdd = False

                Case Else
                    'Invalid EAN type!
                    Throw New Exception
            End Select
            'Barcode should contain nothign but digits
            Dim sum As Integer = 0
            Dim test As Long = 0
            If Long.TryParse(EAN_Barcode, test) = True Then
                For Each i As String In EAN_Barcode.Reverse 'calculate from right to left
                    If useWeightOdd = True Then
                        sum += Integer.Parse(i) * weightOdd
                    Else
                        sum += Integer.Parse(i) * weightEven
                    End If

                    useWeightOdd = Not useWeightOdd 'Flip employed weights
                Next
                sum = 10 - (sum Mod 10)
            Else
                Throw New Exception
            End If
            If sum.ToString.Length = "2" Then
                sum = "0"
            End If
            TXT_BARKOD.Text = TXT_BARKOD.Text & sum.ToString
            Return sum.ToString
        Catch
        End Try
    End Function


    ''' <summary>
    ''' Clicking the status image completes a code that still lacks its check digit: 7 characters go
    ''' to the EAN-8 routine and 12 to the EAN-13 routine, and any other length does nothing.
    ''' </summary>
    Private Sub BarkodStatus_Click(sender As Object, e As EventArgs) Handles BarkodStatus.Click
        If TXT_BARKOD.Text.Length = "7" Then
            EAN_Checksum8(TXT_BARKOD.Text, 8)
        ElseIf TXT_BARKOD.Text.Length = "12" Then
            EAN_Checksum13(TXT_BARKOD.Text, 13)
        End If

    End Sub

    ''' <summary>
    ''' Looks up the multiplier for the chosen unit name in TBLBIRIMTANIMLARI. If there is no match,
    ''' TXT_CARPAN keeps its value; if there are several matches, the last one wins; and a value
    ''' that cannot be assigned shows the error message.
    ''' </summary>
    Private Sub TXT_BIRIMADI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TXT_BIRIMADI.SelectedIndexChanged
        Dim cn As OleDb.OleDbConnection = GetCn()
        Dim rdr As OleDb.OleDbDataReader

        Try
            cn.Open()
            Dim cmdb As New OleDb.OleDbCommand("select * from TBLBIRIMTANIMLARI WHERE BIRIMADI = ?", cn)
            cmdb.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
            rdr = cmdb.ExecuteReader
            Do While rdr.Read
                TXT_CARPAN.Text = rdr("CARPAN")
            Loop
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

    End Sub

    ''' <summary>
    ''' Runs on every close, so the caller sees DialogResult.OK whether the form closed after a save
    ''' or through SimpleButton2.
    ''' </summary>
    Private Sub IF_frmYeniBirim_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
