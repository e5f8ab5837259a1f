' Totals the TUTAR cells of the invoice grid into txtAnaToplam with two decimals. When the
' remaining-amount label is visible, it subtracts that total from the collection amount shown in
' txtTahsilatTutari. It then always refreshes the document header through BELGEBASLIKGUNCELLE, so
' any change to the grid should be followed by a call to HESAPLA.
Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns


Partial Public Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents CARIIND As System.Windows.Forms.Label
    Public WithEvents txtKalanTutar As System.Windows.Forms.Label
    Public WithEvents txtAnaToplam As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblKalanTutar As System.Windows.Forms.Label
    Public WithEvents txtTahsilatTutari As System.Windows.Forms.Label
    Public WithEvents IND As System.Windows.Forms.Label
    Public WithEvents ALTBELGEIND As System.Windows.Forms.Label
    Public WithEvents KAPATILANFATURAIND As System.Windows.Forms.Label

    ''' <summary>
    ''' Builds a connection from the UDL file path in OleHelper without opening it, so the caller
    ''' must open and dispose it.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection
        Dim cn As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim db As New OleDbCommand
        Return cn
    End Function


    Public Sub HESAPLA()
        Dim topla As Decimal = 0
        Dim tTutar As Decimal = 0
        Dim kalan As Decimal = 0
        ' A row whose TUTAR is empty or unparsable adds nothing; the other rows are still summed.
        ' An empty grid gives 0.00.
        Try
            For s = 0 To FATURAGRIDVIEW.RowCount - 1
                ' Decimal.TryParse uses the current culture's separators.
                Dim hucre As Object = FATURAGRIDVIEW.GetRowCellValue(s, "TUTAR")
                Dim deger As Decimal
                If hucre IsNot Nothing AndAlso Decimal.TryParse(hucre.ToString, deger) Then topla = topla + deger
            Next

        Catch ex As Exception

        End Try

        txtAnaToplam.Text = topla.ToString("n2")
        ' The remaining amount is worked out only while its label is shown.
        If txtKalanTutar.Visible = True Then
            ' This sits outside the Try, so a non-numeric collection text throws here and
            ' BELGEBASLIKGUNCELLE is not reached.
            tTutar = Convert.ToDecimal(txtTahsilatTutari.Text).ToString("n2")
            ' For example, a collection of 1000 and a total of 250.50 leave 749.50, and a total
            ' above the collection gives a negative remainder.
            kalan = Decimal.Subtract(tTutar, topla).ToString("n2")
            txtKalanTutar.Text = kalan.ToString("n2")
        End If
        ' Runs on every call.
        BELGEBASLIKGUNCELLE()

    End Sub
End Class
