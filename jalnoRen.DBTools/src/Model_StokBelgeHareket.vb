' Carries the values of one line as plain read-write properties, with no logic, validation or
' database access of its own.
Imports System.Data.OleDb
Public Class Model_StokBelgeHareket
    Public Property BELGEIND As Integer
    Public Property STOKIND As Integer
    Public Property BIRIMIND As Integer
    Public Property BARKOD As String
    Public Property STOKKODU As String
    Public Property MALINCINSI As String
    Public Property ACIKLAMA As String
    Public Property KDV As Decimal
    Public Property MIKTAR As Decimal
    Public Property BIRIMFIYAT As Decimal
    Public Property ISK1 As Decimal
    Public Property ISK2 As Decimal
    Public Property ISK3 As Decimal
    Public Property OPSIYON As Decimal
    Public Property INDIRIM As Decimal
    Public Property MASRAF As Decimal
    Public Property MASRAFKDV As Decimal
    Public Property BIRIM As String
    Public Property BIRIMMIKTAR As Decimal
    ''' <summary>
    ''' Unset numeric properties stay 0, and this Date stays at Date.MinValue. A reader cannot tell
    ''' an unset date from a real one without checking for that value.
    ''' </summary>
    Public Property TESLIMTARIHI As Date
End Class
