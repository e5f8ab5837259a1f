' Form for adding an alternative barcode to an existing stock item. Each edit of TXT_BARKOD picks
' a barcode symbology from the input length, refreshes the preview and swaps the status image.
' Clicking that image with 7 or 12 characters appends a computed check digit, which fires the edit
' handler again. Saving first counts matching barcodes in TBLSTOKBIRIM and only inserts when the
' count is zero, while a timer keeps the save button disabled for empty input.
Partial Public Class IF_frmMuadilBarkodEkle
    ''' <summary>
    ''' Set by EAN13HESAPLA from the EAN-13 generator's final text and shown in a message box.
    ''' </summary>
    Dim DOGRUBARKOD As String

    ''' <summary>
    ''' Returns a new, unopened connection built from the UDL file path in OleHelper.UDLFile;
    ''' callers open and close it themselves.
    ''' </summary>
    Private Shared Function GetCn() As System.Data.OleDb.OleDbConnection
        Dim cn As System.Data.OleDb.OleDbConnection
        cn = New OleDb.OleDbConnection("File Name = " + OleHelper.UDLFile)
        Dim cmd As New OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Return cn
    End Function

    Private Sub StokMuadilBarkodEkle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TXT_BARKOD.Focus()
    End Sub

    ''' <summary>
    ''' Uses a throwaway BarCodeControl with an EAN-13 symbology only to get the generator's final
    ''' text for the input. It is called from the edit handler whenever the length is 13, so a
    ''' message box appears as typing reaches 13 characters.
    ''' </summary>
    Sub EAN13HESAPLA()
        Dim eanCodeGenerator As New DevExpress.XtraEditors.BarCodeControl
        eanCodeGenerator.Symbology = New DevExpress.XtraPrinting.BarCode.EAN13Generator
        eanCodeGenerator.Text = TXT_BARKOD.Text
        DOGRUBARKOD = eanCodeGenerator.Symbology.GetFinalText(TXT_BARKOD.Text)
        MsgBox(DOGRUBARKOD)
    End Sub

    Private Sub TXT_BARKOD_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_BARKOD.EditValueChanged
        Try
            ' The length label and the preview are refreshed on every change, before the symbology
            ' is chosen.
            lblBarkodHaneSayisi.Text = TXT_BARKOD.Text.Length.ToString
            BarkodResim.Text = TXT_BARKOD.Text

            ' Later checks overwrite earlier ones, and the length string is compared numerically.
            ' Lengths 0-7 and over 13 give Code 128, 8 gives EAN-8, 10 gives UPC and 13 gives
            ' EAN-13. Lengths 9, 11 and 12 also give Code 128.
            TXT_BARKODSTD.Text = "Code 128"
            BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator
            If TXT_BARKOD.Text.Length.ToString = "13" Then
                TXT_BARKODSTD.Text = "Ean 13"
                BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.EAN13Generator
                EAN13HESAPLA()
            End If
            If TXT_BARKOD.Text.Length.ToString = "8" Then
                TXT_BARKODSTD.Text = "Ean 8"
                BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.EAN8Generator
            End If
            If TXT_BARKOD.Text.Length.ToString < 8 Then
                TXT_BARKODSTD.Text = "Code 128"
                BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator
            End If
            If TXT_BARKOD.Text.Length.ToString > 13 Then
                TXT_BARKODSTD.Text = "Code 128"
                BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator
            End If
            If TXT_BARKOD.Text.Length.ToString = "10" Then
                TXT_BARKODSTD.Text = "UPC"
                BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.UPCAGenerator
            End If
        Catch ex As Exception

        End Try

        ' Any exception while choosing the symbology is ignored, and this status-image step still
        ' runs.
        Try
            ' The previous image is held so it can be disposed after the new one is loaded from
            ' the relative path under the working directory.
            Dim eskiResim As Image = BarkodStatus.BackgroundImage
            If BarkodResim.Text = TXT_BARKOD.Text Then
                BarkodStatus.BackgroundImage = Image.FromFile("Object\images\barcodecheck.png")
            Else
                BarkodStatus.BackgroundImage = Image.FromFile("Object\images\barcodenotcheck.png")
            End If
            If eskiResim IsNot Nothing AndAlso eskiResim IsNot BarkodStatus.BackgroundImage Then
                eskiResim.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_IPTAL_Click(sender As Object, e As EventArgs) Handles BTN_IPTAL.Click
        Close()
    End Sub

    Private Sub BTN_KAYDET_Click(sender As Object, e As EventArgs) Handles BTN_KAYDET.Click
        ' The connection object is created before the empty check, but it is not opened when that
        ' check exits.
        Dim VT As System.Data.OleDb.OleDbConnection = GetCn()
        If TXT_BARKOD.Text = "" Then
            MessageBox.Show("Boş Barkod Kayıt Edilemez!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Try
            Dim CMD As OleDb.OleDbCommand
            Dim DR As OleDb.OleDbDataReader
            Dim SAYI As String
            Try
                VT.Open()
                ' The count covers every stock, not just this one. OleDb binds ? placeholders by
                ' position, so the parameter name is not used for matching.
                CMD = New OleDb.OleDbCommand("SELECT COUNT(BARKOD) AS SAYI FROM TBLSTOKBIRIM WHERE BARKOD = ?", VT)
                CMD.Parameters.AddWithValue("@BARKOD", TXT_BARKOD.Text)
                DR = CMD.ExecuteReader
                ' The COUNT query returns one row, so SAYI ends up as the count in text form, such
                ' as "0" or "2".
                While DR.Read
                    SAYI = DR("SAYI")
                End While
                VT.Close()
            Catch ex As Exception
                VT.Close()
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            ' If the count query failed, the sub has already left after the error message.
            If SAYI = "0" Then
                Try

                    Dim CMDMKAYIT As New OleDb.OleDbCommand
                    Dim SQL As String
                    Dim CMDKAYIT As New OleDb.OleDbCommand(SQL, VT)
                    ' The statement copies the stock's default unit row (VARSAYILAN = 1, TOP 1),
                    ' but sets FIYATADI to 'MUADIL', VARSAYILAN to 0 and uses the new barcode and
                    ' standard. If the stock has no default row, no row is inserted and no error
                    ' is raised.
                    SQL = "INSERT INTO TBLSTOKBIRIM ([FIYATADI],[STOKIND] ,[VARSAYILAN] ,[BIRIMADI], [CARPAN], [ALISFIYATI], [ALISFIYATIPB], [ALISKDV], [SATISKDV], [KDVDAHIL], [SATISFIYATI1], [SATISFIYATI2], [SATISFIYATI3], [SATISFIYATI1PB], [SATISFIYATI2PB], [SATISFIYATI3PB], [BARKODSTD], [BARKOD], [YUKSEKLIK], [EN], [BOY], [AGIRLIK], [ALAN], [HACIM])
                                    (SELECT TOP 1 'MUADIL' AS [FIYATADI],[STOKIND] ,0 AS [VARSAYILAN] ,[BIRIMADI], [CARPAN], [ALISFIYATI], [ALISFIYATIPB], [ALISKDV], [SATISKDV], [KDVDAHIL], [SATISFIYATI1], [SATISFIYATI2], [SATISFIYATI3], [SATISFIYATI1PB], [SATISFIYATI2PB], [SATISFIYATI3PB], ? AS [BARKODSTD], ? AS [BARKOD], [YUKSEKLIK], [EN], [BOY], [AGIRLIK], [ALAN], [HACIM] FROM TBLSTOKBIRIM WHERE STOKIND = ? AND VARSAYILAN = 1)"
                    VT.Open()
                    CMDKAYIT.CommandText = SQL
                    ' Parameters must be added in the order of the ? marks: BARKODSTD, BARKOD,
                    ' then STOKIND.
                    CMDKAYIT.Parameters.AddWithValue("@BARKODSTD", TXT_BARKODSTD.Text)
                    CMDKAYIT.Parameters.AddWithValue("@BARKOD", TXT_BARKOD.Text)
                    CMDKAYIT.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                    CMDKAYIT.ExecuteNonQuery()
                    VT.Close()
                    ' Closing after a successful insert reaches FormClosing, which reports OK to
                    ' the caller.
                    Close()
                Catch ex As Exception
                    VT.Close()
                    MessageBox.Show(ex.Message)
                End Try
            Else
                MessageBox.Show("Bu Barkod Daha Önce Başka Bir Stokta Kullanılmış!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Polled by the timer, so the save button follows the text without its own change handler.
    ''' </summary>
    Private Sub KAYDETBUTONUAKTIF_Tick(sender As Object, e As EventArgs) Handles KAYDETBUTONUAKTIF.Tick
        If TXT_BARKOD.Text = "" Then
            BTN_KAYDET.Enabled = False
        Else
            BTN_KAYDET.Enabled = True
        End If
    End Sub
    'CheckSum Fonksiyonu
    Private Function EAN_Checksum8(EAN_Barcode As String, Optional eanType As Integer = 8) As String
        ' Both weight methods give the rightmost digit weight 3 and then alternate with 1 moving
        ' left. For EAN-8, "1234567" gives 21+6+15+4+9+2+3 = 60, and 10 - 0 = 10, which becomes 0.
        ' Any thrown exception is swallowed, the function returns Nothing and the text box is
        ' unchanged.
        Try
            Dim item As Integer
            Dim a As Integer
            Dim odd As Boolean
            If eanType = 8 Then
                'EAN8 control
                If EAN_Barcode.Length <> 7 Then
                    Throw New Exception
                End If
                item = 3
                a = 1
                odd = True
            ElseIf eanType = 13 Then
                'EAN13 control
                If EAN_Barcode.Length <> 12 Then
                    Throw New Exception
                End If
                item = 1
                a = 3
                odd = False
            Else
                Throw New Exception
            End If
            Dim val As Long = 0
            Dim toplam As Integer = 0
            ' A leading sign or surrounding space can pass TryParse, but Integer.Parse then fails
            ' on that character inside the loop, and the exception goes to the Catch.
            If Long.TryParse(EAN_Barcode, val) Then
                'number control
            Else : Throw New Exception
            End If
            For Each number As Char In EAN_Barcode.Reverse
                Dim integer_number As String = CStr(number)
                If odd Then
                    toplam += Integer.Parse(integer_number) * item
                Else : toplam += Integer.Parse(integer_number) * a
                End If
                odd = Not odd
            Next
            toplam = 10 - (toplam Mod 10)
            ' The sum reaches 10 only when it is an exact multiple of 10, and that case maps to
            ' check digit 0.
            If toplam.ToString.Length = "2" Then
                toplam = "0"
            End If
            ' Appending fires EditValueChanged, so the new length of 8 or 13 reselects the EAN-8
            ' or EAN-13 symbology.
            TXT_BARKOD.Text = TXT_BARKOD.Text & toplam.ToString
            Return toplam.ToString
        Catch ex As Exception
        End Try

    End Function

    ''' <summary>
    ''' Same algorithm as EAN_Checksum8, with a default type of 13. For "400638133393" the weighted
    ''' sum is 89, and 10 - 9 gives check digit 1.
    ''' </summary>
    Private Function EAN_Checksum13(EAN_Barcode As String, Optional eanType As Integer = 13) As String

        Try
            Dim item As Integer
            Dim a As Integer
            Dim odd As Boolean
            If eanType = 8 Then
                'EAN8 control
                If EAN_Barcode.Length <> 7 Then
                    Throw New Exception
                End If
                item = 3
                a = 1
                odd = True
            ElseIf eanType = 13 Then
                'EAN13 control
                If EAN_Barcode.Length <> 12 Then
                    Throw New Exception
                End If
                item = 1
                a = 3
                odd = False
            Else
                Throw New Exception
            End If
            Dim val As Long = 0
            Dim toplam As Integer = 0
            If Long.TryParse(EAN_Barcode, val) Then
                'number control
            Else : Throw New Exception
            End If
            For Each number As Char In EAN_Barcode.Reverse
                Dim integer_number As String = CStr(number)
                If odd Then
                    toplam += Integer.Parse(integer_number) * item
                Else : toplam += Integer.Parse(integer_number) * a
                End If
                odd = Not odd
            Next
            toplam = 10 - (toplam Mod 10)
            If toplam.ToString.Length = "2" Then
                toplam = "0"
            End If
            TXT_BARKOD.Text = TXT_BARKOD.Text & toplam.ToString
            Return toplam.ToString
        Catch ex As Exception
        End Try
    End Function

    Private Sub BarkodStatus_Click(sender As Object, e As EventArgs) Handles BarkodStatus.Click
        ' The integer length is compared with the string numerically. Seven characters get an
        ' EAN-8 check digit, twelve get an EAN-13 one, and other lengths do nothing.
        If TXT_BARKOD.Text.Length = "7" Then
            EAN_Checksum8(TXT_BARKOD.Text, 8)
        ElseIf TXT_BARKOD.Text.Length = "12" Then
            EAN_Checksum13(TXT_BARKOD.Text, 13)
        End If
    End Sub

    Private Sub IF_frmMuadilBarkodEkle_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Every close reports OK, including a close through the cancel button or after a failed
        ' save.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
