<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBelgeKarZarar
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnIPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents KARZARARANALIZGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents KARZARARANALIZGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BELGEIND As System.Windows.Forms.Label
    Friend WithEvents BELGETURU As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents YazdırToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ISLEMTIPI As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DışaAktarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PdfKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HtmlKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
