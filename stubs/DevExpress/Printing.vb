' Stand-in for DevExpress WinForms (DevExpress.XtraPrinting, .XtraPrinting.BarCode), written for this project:
' export options and bar-code symbologies whose GetFinalText adds the EAN/UPC check digit.

Namespace DevExpress.XtraPrinting
    Public Class XlsxExportOptions
        Public Property SheetName As String = "Sheet"
    End Class
End Namespace

Namespace DevExpress.XtraPrinting.BarCode

    Public MustInherit Class BarCodeGeneratorBase
        Public Overridable Function GetFinalText(text As String) As String
            Return text
        End Function
    End Class

    Public Class Code128Generator
        Inherits BarCodeGeneratorBase
    End Class

    ' Numeric codes of a fixed length: the first (length - 1) digits, zero-padded on the left, plus the check digit.
    Public MustInherit Class CheckDigitGenerator
        Inherits BarCodeGeneratorBase
        Protected MustOverride ReadOnly Property DataLength As Integer
        Public Overrides Function GetFinalText(text As String) As String
            If String.IsNullOrEmpty(text) OrElse Not text.All(AddressOf Char.IsDigit) Then Return text
            Dim data = If(text.Length > DataLength, text.Substring(0, DataLength), text.PadLeft(DataLength, "0"c))
            Dim sum = 0
            For i = 0 To data.Length - 1
                sum += (AscW(data(data.Length - 1 - i)) - 48) * If(i Mod 2 = 0, 3, 1)
            Next
            Return data & ((10 - sum Mod 10) Mod 10).ToString
        End Function
    End Class

    Public Class EAN13Generator
        Inherits CheckDigitGenerator
        Protected Overrides ReadOnly Property DataLength As Integer = 12
    End Class
    Public Class EAN8Generator
        Inherits CheckDigitGenerator
        Protected Overrides ReadOnly Property DataLength As Integer = 7
    End Class
    Public Class UPCAGenerator
        Inherits CheckDigitGenerator
        Protected Overrides ReadOnly Property DataLength As Integer = 11
    End Class

End Namespace
