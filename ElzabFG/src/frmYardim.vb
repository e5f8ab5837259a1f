''' <summary>
''' Empty class declaration; it adds no members or behavior here.
''' </summary>
Public Class frmYardim

End Class
