Imports DevExpress.Utils.Menu
Imports jalnoRen.LINQUERY
Imports jalnoRen.BarkodResim
Imports System.IO
Imports System.Data.OleDb

Partial Public Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents txtMaliyet As DevExpress.XtraEditors.TextEdit
    Public WithEvents BTN_KAYDET As DevExpress.XtraEditors.SimpleButton
    Public WithEvents TXT_STOKDURUMU As System.Windows.Forms.ComboBox

    'Byte tipindeki veriyi resim e dönüştürmek için kullanılan methot
    Public Function ByteResimCevir(ByVal byt As Byte()) As Image 'image olarak byte çevirilir
        Dim ms As MemoryStream ' memory stream değiskeni ms
        Dim b As Image ' dönüştürülen değer olacak image nesnesi
        ' The stream wraps the caller's array and is not closed here, because GDI+ needs the
        ' stream open for as long as the returned image lives.
        ms = New MemoryStream(byt, 0, byt.Length) 'parametre olarak gelen byte dizisi memory strem nesnesine atanır
        ms.Write(byt, 0, byt.Length) ' byte dizisi memory stream e yazılır
        b = Image.FromStream(ms, True) ' memory stream den image oluşturuluyor
        Return b ' b değişkenini geriye döndürüyor
    End Function

    ''' <summary>
    ''' The "File Name" key makes OLE DB read the provider and settings from the link file. The
    ''' connection is returned unopened.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection
        Dim conStr As String = "File Name = " + OleHelper.UDLFile
        Dim cnn As New OleDbConnection(conStr)
        Dim cmd As New OleDbCommand()

        Return cnn
    End Function


    Private Sub TXT_BARKOD_EditValueChanged(sender As Object, e As EventArgs) Handles TXT_BARKOD.EditValueChanged
        ' Any exception here is swallowed, so the earlier symbology and type text stay.
        Try

            lblBarkodHaneSayisi.Text = TXT_BARKOD.Text.Length.ToString
            BarkodResim.Text = TXT_BARKOD.Text
            TXT_BARKODSTD.Text = "Code 128"
            Me.BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator()

            If TXT_BARKOD.Text.Length.ToString = "13" Then
                TXT_BARKODSTD.Text = "Ean 13"
                Me.BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
                EAN13HESAPLA()

            End If

            If TXT_BARKOD.Text.Length.ToString = "8" Then
                TXT_BARKODSTD.Text = "Ean 8"
                Me.BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.EAN8Generator()
            End If

            ' The length text is converted back to a number here, so this is a numeric
            ' comparison. Lengths 9, 11 and 12 match no check and keep the Code 128 set above.
            If TXT_BARKOD.Text.Length.ToString < 8 Then
                TXT_BARKODSTD.Text = "Code 128"
                Me.BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator()
            End If

            If TXT_BARKOD.Text.Length.ToString > 13 Then
                TXT_BARKODSTD.Text = "Code 128"
                Me.BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator()
            End If
            If TXT_BARKOD.Text.Length.ToString = "10" Then
                TXT_BARKODSTD.Text = "UPC"
                Me.BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.UPCAGenerator()
            End If
            ' Five characters already matched the "< 8" check, so this changes only the label
            ' to Gramaj and keeps Code 128.
            If TXT_BARKOD.Text.Length.ToString = "5" Then
                TXT_BARKODSTD.Text = "Gramaj"
                Me.BarkodResim.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator()
            End If

        Catch ex As Exception

        End Try
        Try
            Dim eskiResim As Image = BarkodStatus.BackgroundImage
            If BarkodResim.Text = TXT_BARKOD.Text Then
                ' This path is relative to the working directory. A missing file is caught and
                ' leaves the icon unchanged.
                BarkodStatus.BackgroundImage = Image.FromFile("Object\images\barcodecheck.png")
            Else
                BarkodStatus.BackgroundImage = Image.FromFile("Object\images\barcodenotcheck.png")

            End If
            If eskiResim IsNot Nothing Then eskiResim.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Sub STOKKAYDET()

    End Sub

End Class
