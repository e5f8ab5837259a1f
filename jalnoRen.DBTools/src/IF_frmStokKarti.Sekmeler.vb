' Manages the side tabs of a stock card. It loads the categories, alternate barcodes, supplier
' firms and images linked to the current stock, and lets the user add or delete them. It also
' builds EAN-8 or EAN-13 barcodes with a check digit and toggles the marketplace tabs. The
' stock-linked queries are keyed by IND.Text, the current stock's key. Each of the four load
' methods opens its own connection from GetCn, fills a DataTable into its grid, then restores a
' saved grid layout and ignores a missing or bad layout file. Delete handlers remove the first
' selected row by its IND and then call the matching load method, while add handlers open a modal
' dialog and reload only when it returns OK.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Customization
Imports System.IO.Compression
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars

Partial Public Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the category grid with the current stock's category link rows. The join only supplies
    ''' the category name for display, and STK.IND is the link row's own key, which the delete
    ''' handler later reads.
    ''' </summary>
    Sub KATEGORIBILGILERI()
        Dim CN As OleDbConnection = GetCn()
        CN.Open()
        Dim DT As New DataTable
        Dim CM As New OleDbCommand("SELECT STK.IND, KAT.KATEGORIADI FROM TBLSTOKKATEGORI AS STK INNER JOIN TBLKATEGORI AS KAT ON KAT.IND = STK.KATEGORIIND WHERE STK.STOKIND = ?", CN)
        ' OleDb binds parameters by position, not by name, so this value fills the single ?
        ' placeholder.
        CM.Parameters.AddWithValue("STOKIND", IND.Text)
        Dim DA As New OleDbDataAdapter(CM)
        DA.Fill(DT)
        URUNKATEGORIGD.DataSource = DT
        CM.Dispose()
        ' The layout path is relative to the working directory; a missing or unreadable file
        ' leaves the grid's default layout in place.
        Try
            URUNKATEGORIGW.RestoreLayoutFromXml("View/Layout/StokKategori.idll")
        Catch ex As Exception

        End Try
        CN.Close()
    End Sub
    Sub MUADILBARKODBILGILERI()
        Dim CN As OleDbConnection = GetCn()
        CN.Open()
        Dim DT As New DataTable
        ' Alternate barcodes are unit rows in TBLSTOKBIRIM whose FIYATADI is 'MUADIL'; the stock's
        ' other unit rows are excluded.
        Dim CM As New OleDbCommand("SELECT IND, BARKOD FROM TBLSTOKBIRIM WHERE STOKIND = ? AND FIYATADI = 'MUADIL'", CN)
        CM.Parameters.AddWithValue("STOKIND", IND.Text)
        Dim DA As New OleDbDataAdapter(CM)
        DA.Fill(DT)
        MUADILBARKODGD.DataSource = DT
        CM.Dispose()
        Try
            MUADILBARKODGW.RestoreLayoutFromXml("View/Layout/StokMuadilBarkod.idll")
        Catch ex As Exception

        End Try
        CN.Close()
    End Sub
    Sub TEMINEDILENFIRMABILGILERI()
        Dim CN As OleDbConnection = GetCn()
        CN.Open()
        Dim DT As New DataTable
        ' Each row is a supplier link row joined to its account record. TMN.IND is the link key
        ' used for deletion, not the account's key.
        Dim CM As New OleDbCommand("SELECT TMN.IND, CARI.FIRMATIPI, CARI.FIRMAKODU, CARI.FIRMAUNVANI, CARI.YETKILI " +
                                   "FROM TBLSTOKTEMINEDILENFIRMALAR AS TMN INNER JOIN TBLCARI AS CARI ON TMN.CARIIND = CARI.IND " +
                                   "WHERE STOKIND = ?", CN)
        CM.Parameters.AddWithValue("STOKIND", IND.Text)
        Dim DA As New OleDbDataAdapter(CM)
        DA.Fill(DT)
        TEMINEDILENFIRMAGD.DataSource = DT
        CM.Dispose()
        Try
            TEMINEDILENFIRMAGW.RestoreLayoutFromXml("View/Layout/StokTeminEdilenFirma.idll")
        Catch ex As Exception

        End Try
        CN.Close()
    End Sub
    Sub STOKGORSELBILGILERI()
        ' Unlike the other loaders, the whole load sits in a Try, so a failed query leaves the
        ' image cards as they were and shows no message.
        Try
            Dim CN As OleDbConnection = GetCn()
            CN.Open()
            Dim DT As New DataTable
            Dim CM As New OleDbCommand("SELECT * FROM TBLSTOKGORSEL WHERE STOKIND = ?", CN)
            CM.Parameters.AddWithValue("STOKIND", IND.Text)
            Dim DA As New OleDbDataAdapter(CM)
            DA.Fill(DT)
            RESIMLERGD.DataSource = DT
            CM.Dispose()
            Try
                RESIMLERGW.RestoreLayoutFromXml("View/Layout/StokGorseller.idll")
            Catch
            End Try
            ' These view options are set after the layout restore, so a saved layout cannot bring
            ' back captions, expand buttons, the header panel, the filter panel or in-place
            ' editing.
            RESIMLERGW.OptionsView.ShowCardCaption = False
            RESIMLERGW.OptionsView.ShowCardExpandButton = False
            RESIMLERGW.OptionsView.ShowHeaderPanel = False
            RESIMLERGW.OptionsBehavior.Editable = False
            RESIMLERGW.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
            CN.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' With no selected row SEC is empty and SEC(0) throws, and the empty Catch then leaves
            ' the table untouched. With several rows selected, only the first is deleted.
            Dim SEC() As Integer = URUNKATEGORIGW.GetSelectedRows
            Dim ID As String = URUNKATEGORIGW.GetRowCellValue(SEC(0), "IND").ToString.Trim
            Dim CN As OleDbConnection = GetCn()
            Dim QY As String
            ' The command is built while QY is still Nothing; the real text is assigned through
            ' CommandText before it runs.
            Dim CM As New OleDbCommand(QY, CN)
            QY = "DELETE FROM TBLSTOKKATEGORI WHERE IND = ?"
            CM.Parameters.AddWithValue("IND", ID)
            CN.Open()
            CM.CommandText = QY
            CM.ExecuteNonQuery()
            CN.Close()
            KATEGORIBILGILERI()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub URUNKATEGORIGW_KeyDown(sender As Object, e As KeyEventArgs) Handles URUNKATEGORIGW.KeyDown
        If e.Control = True AndAlso e.KeyCode = Keys.Delete Then
            SimpleButton2.PerformClick()
        End If
    End Sub
    Private Sub TXT_KATEGORI_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_KATEGORI.KeyDown
        If e.KeyCode = Keys.Enter Then
            SimpleButton9.PerformClick()

        End If
    End Sub
    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        Dim FORM As New IF_frmMuadilBarkodEkle
        ' The dialog receives "YENI" and the current stock key. The grid is reloaded only on OK,
        ' so a cancel leaves it unchanged.
        FORM.STOKYENIMI.Text = "YENI"
        FORM.STOKIND.Text = IND.Text
        FORM.ShowDialog(Me)
        If FORM.DialogResult = DialogResult.OK Then
            MUADILBARKODBILGILERI()
        End If

    End Sub
    Private Sub MUADILBARKODGW_KeyDown(sender As Object, e As KeyEventArgs) Handles MUADILBARKODGW.KeyDown
        If e.Control = True AndAlso e.KeyCode = Keys.Delete Then
            SimpleButton16.PerformClick()
        End If
    End Sub
    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        Try
            Dim SEC() As Integer = MUADILBARKODGW.GetSelectedRows
            ' Same selection rule as the category delete: only the first selected row is deleted,
            ' and none if nothing is selected.
            Dim ID As String = MUADILBARKODGW.GetRowCellValue(SEC(0), "IND").ToString.Trim
            Dim CN As OleDbConnection = GetCn()
            Dim QY As String
            Dim CM As New OleDbCommand(QY, CN)
            ' Deletes the whole TBLSTOKBIRIM row with that IND.
            QY = "DELETE FROM TBLSTOKBIRIM WHERE IND = ?"
            CM.Parameters.AddWithValue("IND", ID)
            CN.Open()
            CM.CommandText = QY
            CM.ExecuteNonQuery()
            CN.Close()
            MUADILBARKODBILGILERI()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTN_TEFEKLE_Click(sender As Object, e As EventArgs) Handles BTN_TEFEKLE.Click
        Dim FORM As New IF_frmStokTeminFirmaEkle
        FORM.STOKYENIMI.Text = "YENI"
        FORM.STOKIND.Text = IND.Text
        FORM.ShowDialog(Me)
        If FORM.DialogResult = DialogResult.OK Then
            TEMINEDILENFIRMABILGILERI()
        End If
    End Sub
    Private Sub BTN_TEFSIL_Click(sender As Object, e As EventArgs) Handles BTN_TEFSIL.Click
        Try
            Dim SEC() As Integer = TEMINEDILENFIRMAGW.GetSelectedRows
            Dim ID As String = TEMINEDILENFIRMAGW.GetRowCellValue(SEC(0), "IND").ToString.Trim
            Dim CN As OleDbConnection = GetCn()
            Dim QY As String
            Dim CM As New OleDbCommand(QY, CN)
            QY = "DELETE FROM TBLSTOKTEMINEDILENFIRMALAR WHERE IND = ?"
            CM.Parameters.AddWithValue("IND", ID)
            CN.Open()
            CM.CommandText = QY
            CM.ExecuteNonQuery()
            CN.Close()
            TEMINEDILENFIRMABILGILERI()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TEMINEDILENFIRMAGW_KeyDown(sender As Object, e As KeyEventArgs) Handles TEMINEDILENFIRMAGW.KeyDown
        If e.Control = True AndAlso e.KeyCode = Keys.Delete Then
            BTN_TEFSIL.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Sets up OpenFileDialog1 for multi-select of BMP, JPG and GIF files, with an all-files
    ''' fallback.
    ''' </summary>
    Public Sub InitializeOpenFileDialog()
        OpenFileDialog1.Filter = "Images (*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF|All files (*.*)|*.*"
        OpenFileDialog1.Multiselect = True
        OpenFileDialog1.Title = "Ürün Resimleri Seç"
    End Sub
    ''' <summary>
    ''' Encodes an image as bytes for a binary column. With format Nothing the image's RawFormat is
    ''' used, so a loaded JPEG is saved back as JPEG. The stream is disposed after ToArray has
    ''' copied out its bytes.
    ''' </summary>
    Public Shared Function GetBinary(ByVal image As Image, ByVal format As System.Drawing.Imaging.ImageFormat) As Byte()
        Using stream As New MemoryStream()

            If format Is Nothing Then
                format = image.RawFormat
            End If
            image.Save(stream, format)
            Return stream.ToArray
        End Using
    End Function


    ''' <summary>
    ''' Lets the user pick one or more image files and inserts each one as a separate TBLSTOKGORSEL
    ''' row for the current stock, reloading the image cards after each file.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        'Ürün Görsellerini Ekleme
        Dim cn As OleDbConnection = GetCn()

        Dim picbox As New PictureBox
        Dim Resimyol As New OpenFileDialog()
        Dim resim As Image

        'Resim Formatlarına Göre Filtreleme 
        Resimyol.Filter = "Image files (*.jpg, *.jpeg, *.jpe, *.jfif, *.png) | *.jpg; *.jpeg; *.jpe; *.jfif; *.png"

        'Birden fazla resim seçmeye izin ver
        Resimyol.Multiselect = True
        ' Cancelling the dialog leaves without touching the database.
        If Resimyol.ShowDialog() = DialogResult.OK Then
            Dim tpath As String = IO.Path.GetTempPath()

            ' Loads the file named by FileName first. If that fails, Exit Try moves on to the
            ' loop, which loads every file again. The first image is therefore inserted only once,
            ' by the loop.
            Try
                'Seçilen resim dosyasını aç
                resim = Drawing.Image.FromFile(Resimyol.FileName)
                'resim seçmek için picturebox'ı oluştur.
                picbox.Height = resim.Height
                picbox.Width = resim.Width
                picbox.Image = resim
            Catch ex As Exception
                Exit Try
            End Try

            ' Every selected file is loaded into the one picbox, and each file is inserted as its
            ' own row. A file that does not load as an image is skipped with a warning.
            For Each resimlerim As String In Resimyol.FileNames

                Try
                    Dim resim2 As Image

                    resim2 = Drawing.Image.FromFile(resimlerim)

                    picbox.Height = resim2.Height
                    picbox.Width = resim2.Width
                    picbox.Image = resim2

                Catch ex As Exception

                    MessageBox.Show("Resim Eklenemedi! Resim Formatını Kontrol Edin veya İsmini Düzeltin.", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Skipping the insert here matters: picbox still holds the previous file's
                    ' image, which would otherwise be stored a second time.
                    Continue For

                End Try

                ' picbox.Image at this point is the file just loaded in this pass.
                Dim img As Byte() = GetBinary(picbox.Image, Nothing)

                Try
                    ' The one connection is opened and closed for each file, so every insert is
                    ' its own round trip.
                    cn.Open()

                    Dim komut As New OleDbCommand("INSERT INTO TBLSTOKGORSEL (STOKIND,RESIM) VALUES (?,?)", cn)
                    komut.Parameters.AddWithValue("STOKIND", IND.Text)
                    ' The byte array is the second positional parameter and is stored in RESIM.
                    komut.Parameters.AddWithValue("RESIM", img)
                    komut.ExecuteNonQuery()
                    cn.Close()
                Catch ex As Exception
                    MessageBox.Show("Resim Eklenemedi! Resim Formatını Kontrol Edin veya İsmini Düzeltin.", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Try
                ' Reloading inside the loop means N selected files cause N reloads of the image
                ' cards.
                STOKGORSELBILGILERI()
            Next
        Else
            Exit Sub
        End If

    End Sub
    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click
        Dim cn As OleDbConnection = GetCn()

        ' Only the first selected image card is deleted. With none selected nothing is deleted.
        Try
            Dim SELROW As Integer() = RESIMLERGW.GetSelectedRows
            Dim SELIND As String = RESIMLERGW.GetRowCellValue(SELROW(0), "IND").ToString.Trim
            cn.Open()
            Dim komut As New OleDbCommand("DELETE FROM TBLSTOKGORSEL WHERE IND = ?", cn)
            komut.Parameters.AddWithValue("IND", SELIND)
            komut.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            ' Closing here releases the connection when the selection or the delete fails. The
            ' cards are reloaded in either case.
            cn.Close()
            Exit Try
        End Try
        STOKGORSELBILGILERI()
    End Sub
    ''' <summary>
    ''' Opens the double-clicked image: it reads the stored RESIM bytes of the first selected card
    ''' by IND and passes them to ByteResimCevir. The returned image is shown in a modal
    ''' IF_ResimGoruntule, and any error, including an empty selection, is shown with its full text.
    ''' </summary>
    Private Sub RESIMLERGW_DoubleClick(sender As Object, e As EventArgs) Handles RESIMLERGW.DoubleClick
        Try
            Dim MEMO As String
            Dim SELRES As Integer() = RESIMLERGW.GetSelectedRows
            MEMO = RESIMLERGW.GetRowCellValue(SELRES(0), "IND").ToString
            Dim CN As OleDbConnection = GetCn()
            Dim DR As OleDbDataReader
            Dim CM As New OleDbCommand("SELECT * FROM TBLSTOKGORSEL WHERE IND = ?", CN)
            CM.Parameters.AddWithValue("IND", MEMO)
            CN.Open()
            DR = CM.ExecuteReader
            ' Each matching row opens its own viewer in turn, and the reader stays open while a
            ' viewer is shown.
            While DR.Read
                Try
                    Dim FORM As New IF_ResimGoruntule
                    FORM.RESIM.Image = ByteResimCevir(DR.Item("RESIM"))
                    FORM.ShowDialog(Me)

                Catch ex As Exception
                    ' Rethrowing sends conversion or display errors to the outer Catch, which
                    ' reports them.
                    Throw ex
                End Try

            End While
            CN.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Computes the EAN check digit for a 7-digit (EAN-8) or 12-digit (EAN-13) code, appends it to
    ''' TXT_BARKOD and returns it. A wrong length, another eanType or non-numeric input throws into
    ''' the empty Catch. The function then returns Nothing and leaves TXT_BARKOD unchanged.
    ''' </summary>
    Private Function EAN_Checksum8(ByVal EAN_Barcode As String, Optional ByVal eanType As Integer = 8) As String
        'Eğer girdiğimiz veriyi, stringden çevirip boyutunu kontrol edeceksek aşağıdaki kod bloğuna bakalım.
        Try

            Dim counterStep, multiplier, barcode_Checksum As Integer
            Dim rev As Boolean

            ' Weights run from the rightmost digit. For EAN-8, rev starts True and counterStep is
            ' 3, giving 3, 1, 3, and so on. For EAN-13, rev starts False and multiplier is 3, so
            ' the rightmost digit also gets weight 3.
            If eanType = 8 Then
                If Not EAN_Barcode.Length = 7 Then
                    Throw New Exception
                End If
                counterStep = 3
                multiplier = 1
                rev = True
            ElseIf eanType = 13 Then
                If Not EAN_Barcode.Length = 12 Then
                    Throw New Exception
                End If
                counterStep = 1
                multiplier = 3
                rev = False
            Else
                Throw New Exception
            End If

            'Eğer girdiğimiz verinin string olmasını istemiyorsanız ylıbarcode diye bir değişken atamamıza gerek yok. Kırpıp ekleyebiliriz.

            Dim ylıbarcode As String = EAN_Barcode

            Dim myNumber As Long = 0
            If Long.TryParse(ylıbarcode, myNumber) Then 'girdiğimiz değişken, long'a çevrilebiliyorsa kontrolümüz geçmiştir.

                ' Example for EAN-8 "5512345": the reversed digits 5,4,3,2,1,5,5 take weights
                ' 3,1,3,1,3,1,3, giving 15+4+9+2+3+5+15 = 53.
                For Each i As Char In EAN_Barcode.Reverse

                    If rev Then
                        barcode_Checksum += Integer.Parse(i) * counterStep
                    Else
                        barcode_Checksum += Integer.Parse(i) * multiplier
                    End If
                    rev = Not rev 'Değerimiz her zaman birer birer değişiyor.

                Next

                ' Continuing the example, 53 Mod 10 = 3, so the check digit is 10 - 3 = 7 and the
                ' full barcode is "55123457".
                barcode_Checksum = 10 - (barcode_Checksum Mod 10)


            Else
                Throw New Exception
            End If

            ' A sum that is a multiple of 10 gives 10 - 0 = 10, the only two-digit result, and it
            ' is mapped to 0. For example, "1234567" sums to 21+6+15+4+9+2+3 = 60, so its check
            ' digit is 0.
            If barcode_Checksum.ToString.Length = ("2") Then
                barcode_Checksum = ("0")
            End If


            ' Appends to whatever TXT_BARKOD already holds. The caller sets it to the code first,
            ' so the box ends up as the code plus its check digit.
            Me.TXT_BARKOD.Text = Me.TXT_BARKOD.Text + barcode_Checksum.ToString

            Return barcode_Checksum.ToString

        Catch : End Try
    End Function
    ''' <summary>
    ''' Same computation as EAN_Checksum8; only the default eanType differs.
    ''' </summary>
    Private Function EAN_Checksum13(ByVal EAN_Barcode As String, Optional ByVal eanType As Integer = 13) As String
        'Eğer girdiğimiz veriyi, stringden çevirip boyutunu kontrol edeceksek aşağıdaki kod bloğuna bakalım.
        Try

            Dim counterStep, multiplier, barcode_Checksum As Integer
            Dim rev As Boolean

            If eanType = 8 Then
                If Not EAN_Barcode.Length = 7 Then
                    Throw New Exception
                End If
                counterStep = 3
                multiplier = 1
                rev = True
            ElseIf eanType = 13 Then
                If Not EAN_Barcode.Length = 12 Then
                    Throw New Exception
                End If
                counterStep = 1
                multiplier = 3
                rev = False
            Else
                Throw New Exception
            End If

            'Eğer girdiğimiz verinin string olmasını istemiyorsanız ylıbarcode diye bir değişken atamamıza gerek yok. Kırpıp ekleyebiliriz.
            Dim ylıbarcode As String = EAN_Barcode

            Dim myNumber As Long = 0
            If Long.TryParse(ylıbarcode, myNumber) Then 'girdiğimiz değişken, long'a çevrilebiliyorsa kontrolümüz geçmiştir.

                ' Example for EAN-13 "400638133393": the reversed digits 3,9,3,3,3,1,8,3,6,0,0,4
                ' with weights 3,1,3,1,... sum to 89. The check digit is 10 - 9 = 1, giving
                ' "4006381333931".
                For Each i As Char In EAN_Barcode.Reverse
                    If rev Then
                        barcode_Checksum += Integer.Parse(i) * counterStep
                    Else
                        barcode_Checksum += Integer.Parse(i) * multiplier
                    End If
                    rev = Not rev 'Değerimiz her zaman birer birer değişiyor.

                Next

                barcode_Checksum = 10 - (barcode_Checksum Mod 10)


            Else
                Throw New Exception
            End If

            If barcode_Checksum.ToString.Length = ("2") Then
                barcode_Checksum = ("0")
            End If
            Me.TXT_BARKOD.Text = Me.TXT_BARKOD.Text + barcode_Checksum.ToString

            Return barcode_Checksum.ToString

        Catch : End Try
    End Function


    Private Sub btnBarkodUret_Click(sender As Object, e As EventArgs) Handles btnBarkodUret.Click
        ' Opens the barcode menu at the mouse pointer. Its items generate a barcode either from
        ' the stock code or from a template.
        ContextMenuStrip2.Show(Cursor.Position.X, Cursor.Position.Y)
    End Sub
    Private Sub StokKodunaGöreÜretToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StokKodunaGöreÜretToolStripMenuItem.Click
        Try
            'StokKodunaGöreÜretToolStripMenu Durumunda Yapılacak İşlem.
            If TXT_STOKKODU.Text = "" Then
                MessageBox.Show("Stok Kodu Boş Barkod Üretilemez!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The stock code is copied in as the barcode before any check digit is appended.
            TXT_BARKOD.Text = TXT_STOKKODU.Text
            Dim kodUzunlugu As String
            kodUzunlugu = (TXT_STOKKODU.Text.Length).ToString
            ' A length of 12 selects EAN-13 and 7 selects EAN-8. Any other length leaves the stock
            ' code as the barcode, with no check digit, and TXT_BARKODSTD untouched.
            If kodUzunlugu = "12" Then
                TXT_BARKODSTD.Text = "Ean 13"
                ' The checksum functions swallow their own errors, so a non-numeric code never
                ' reaches this Catch. The barcode simply stays equal to the stock code.
                Call EAN_Checksum13(TXT_BARKOD.Text, 13)
            ElseIf kodUzunlugu = "7" Then
                ' EAN KODU İÇİN BUALNLAR
                TXT_BARKODSTD.Text = "Ean 8"
                Call EAN_Checksum8(TXT_BARKOD.Text, 8)
            End If


        Catch ex As Exception
            'Hata Verme
            MessageBox.Show("Barkod Üretilemedi Karakterlerde Bir Hata Olabilir!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ŞablonaGöreÜretToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ŞablonaGöreÜretToolStripMenuItem.Click
        ' The template form is refreshed before it is shown, and nothing on this form is updated
        ' when it closes.
        Dim FORM As New IF_frmBarkodUretSablon
        FORM.YENILE()
        FORM.ShowDialog(Me)
    End Sub

    Private Sub txtETicaretUrunu_CheckedChanged(sender As Object, e As EventArgs) Handles txtETicaretUrunu.CheckedChanged
        If txtETicaretUrunu.Checked = True Then
            ' An e-commerce product needs a barcode, so with the box empty the check is undone at
            ' once. That reset raises CheckedChanged again, but the unchecked branch does nothing.
            If TXT_BARKOD.Text = "" Then
                MessageBox.Show("Barkod Alanı Boş Olamaz!", "E-Ticaret Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtETicaretUrunu.Checked = False
            Else
            End If
        Else
        End If
    End Sub

    Private Sub tabETicaret_Click(sender As Object, e As EventArgs) Handles tabETicaret.Click
        ' Clicking the e-commerce tab calls STOKINSERT.
        STOKINSERT()
    End Sub


    Private Sub txtN11Urunu_CheckedChanged(sender As Object, e As EventArgs) Handles txtN11Urunu.CheckedChanged
        ' Checking enables the N11 tab and reloads its shipping-template choices from the
        ' templates stored for 'N11'. The list is cleared first, so checking again does not add
        ' duplicates.
        If txtN11Urunu.Checked = True Then
            tabN11.Enabled = True

            txtN11KargoSablonu.Text = ""
            txtN11KargoSablonu.Properties.Items.Clear()
            Dim cn As OleDbConnection = GetCn()
            Try
                cn.Open()
                Dim komut As New OleDbCommand("SELECT * FROM TBLETICARETKARGOSABLONLARI WHERE ETICARETADI = 'N11'", cn)
                Dim dr As OleDbDataReader
                dr = komut.ExecuteReader()
                While dr.Read
                    txtN11KargoSablonu.Properties.Items.Add(dr.Item("KARGOSABLONU"))
                End While
                cn.Close()
            Catch ex As Exception
                ' If the query fails, the connection is closed and the message shown, and the tab
                ' stays enabled with an empty list.
                cn.Close()
                MessageBox.Show(ex.Message.ToString)
                Exit Try
            End Try
        Else
            ' Unchecking disables the tab and clears both the chosen template and the list.
            tabN11.Enabled = False
            txtN11KargoSablonu.Text = ""
            txtN11KargoSablonu.Properties.Items.Clear()
        End If
    End Sub

    Private Sub txtGittiGidiyorUrunu_CheckedChanged(sender As Object, e As EventArgs) Handles txtGittiGidiyorUrunu.CheckedChanged
        If txtGittiGidiyorUrunu.Checked = True Then
            tabGG.Enabled = True
        Else
            tabGG.Enabled = False
        End If
    End Sub

    Private Sub txtHepsiBuradaUrunu_CheckedChanged(sender As Object, e As EventArgs) Handles txtHepsiBuradaUrunu.CheckedChanged
        If txtHepsiBuradaUrunu.Checked = True Then
            tabHB.Enabled = True
        Else
            tabHB.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same image lookup and viewer as RESIMLERGW_DoubleClick, but errors are swallowed without a
    ''' message.
    ''' </summary>
    Private Sub RESIMLERGD_DoubleClick(sender As Object, e As EventArgs) Handles RESIMLERGD.DoubleClick
        Try
            Dim MEMO As String
            Dim SELRES As Integer() = RESIMLERGW.GetSelectedRows
            MEMO = RESIMLERGW.GetRowCellValue(SELRES(0), "IND").ToString
            Dim CN As OleDbConnection = GetCn()
            Dim DR As OleDbDataReader
            Dim CM As New OleDbCommand("SELECT * FROM TBLSTOKGORSEL WHERE IND = ?", CN)
            CM.Parameters.AddWithValue("IND", MEMO)
            CN.Open()
            DR = CM.ExecuteReader
            While DR.Read
                Try
                    Dim FORM As New IF_ResimGoruntule
                    FORM.RESIM.Image = ByteResimCevir(DR.Item("RESIM"))
                    FORM.ShowDialog(Me)

                Catch ex As Exception
                    Throw ex
                End Try

            End While
            CN.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Although attached to txtAmazonUrunu, this handler enables or disables tabEPTT.
    ''' </summary>
    Private Sub txtEPTTAvmUrunu_CheckedChanged(sender As Object, e As EventArgs) Handles txtAmazonUrunu.CheckedChanged
        If txtAmazonUrunu.Checked = True Then
            tabEPTT.Enabled = True
        Else
            tabEPTT.Enabled = False
        End If
    End Sub
    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs)
        ' Toggles GroupControl3 between filling its container and its own set size, then focuses
        ' TXT_ISTIHBARAT.
        If GroupControl3.Dock = DockStyle.None Then
            GroupControl3.Dock = DockStyle.Fill
        Else
            GroupControl3.Dock = DockStyle.None
        End If
        TXT_ISTIHBARAT.Focus()
    End Sub
    Private Sub SimpleButton20_Click_1(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        ' Only shows a message that these definitions are made in administration; it changes
        ' nothing.
        MessageBox.Show("Bu tanımları yönetim'den yapmalısınız!", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub TXT_SECENEKLER_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TXT_SECENEKLER.ButtonClick
        Try
            ' IND "0" marks a stock card that has not been saved yet. Option values are tied to
            ' STOKIND, so the dialog stays blocked until the card has a real key.
            If IND.Text = "0" Then
                MessageBox.Show("Stok Kartını Kaydetmeden Seçenek Tanımı Yapamazsınız!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim FORM As New IF_frmSecenekDegerleri
            FORM.STOKIND.Text = IND.Text
            FORM.BILGILERIGETIR()
            FORM.ShowDialog(Me)

        Catch ex As Exception
        End Try
    End Sub
End Class
