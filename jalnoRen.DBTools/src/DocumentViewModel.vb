' Extends Document with a Boolean Selected flag for each item.
Imports jalnoRen.DBTools.HizliService

Public Class DocumentViewModel
    Inherits Document
    Public Property Selected As Boolean
End Class
