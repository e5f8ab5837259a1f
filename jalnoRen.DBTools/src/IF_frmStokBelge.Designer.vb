Partial Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form, bile?en listesini temizlemek için Dispose geçersiz k?lar?n?
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    'Bile?en Tasar?mc?s? gereklidir.

    Private components As System.ComponentModel.IContainer
    Dim rapor As New FastReport.Report
    Dim VERGITIPITIKLANDI As String = "HAYIR"
End Class
