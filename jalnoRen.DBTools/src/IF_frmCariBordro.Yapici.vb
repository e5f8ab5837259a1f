Partial Public Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Public fncBELGETIPI As String = ""


    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release designer components only on an explicit Dispose call; components stays Nothing
        ' when the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
