' Declares a DevExpress form's menu items, grid columns, a timer and combo-box cell editors, plus
' private per-form state fields; WithEvents lets Handles clauses bind events to these controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents İrsaliyeleştirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SiparişleştirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents colALTISKORAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALTISKTUTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colENGERCEKTOPLAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDVTUTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDVDAHILTUTAR As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch the form's
    ''' controls directly.
    ''' </summary>
    Friend WithEvents tmrBelgeYenile As System.Windows.Forms.Timer
    Friend WithEvents colTESLIMSARTI As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates that a grid column can use to edit its cells.
    ''' </summary>
    Friend WithEvents txtTeslimSarti As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colTASIMASEKLI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtTasimaSekli As DevExpress.XtraEditors.Repository.RepositoryItemComboBox

    ''' <summary>
    ''' Class-level Dim fields are Private and keep their values for the form's lifetime; the String
    ''' fields start as Nothing.
    ''' </summary>
    Dim BELGEKILITLI As String
    Dim ALTBELGEIND As String
    Dim ALTBELGETIPI As String
    Dim ALTBELGENO As String
    ''' <summary>
    ''' A DateTime field defaults to DateTime.MinValue until it is assigned.
    ''' </summary>
    Dim ALTBELGETARIHI As DateTime
    Dim BELGETIPI As String
    Dim YAZDIRILDI As String
    Dim FATURATIPI As String

    Dim ISLEMTIPITIKLANDI As String
End Class
