' Declares the controls and private value fields of a DevExpress XtraForm that the
' designer-generated attribute marks as designer-managed. It holds date pickers, combo boxes, text
' boxes with embedded buttons, labels, a close button, two timers, context menu items and one grid
' column. The private fields form a set of typed slots for one row's values. Because every control
' is declared WithEvents, any Handles clause in the class can attach to its events.
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Container that the WinForms designer pattern uses for non-visual components such as the
    ''' timers, so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtIrsaliyeTarihi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtBelgeTarihi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtKurEX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOK3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtOK2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtOK1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParaBirimi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPersonelAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtKasa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtSube As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' ButtonEdit is a text box with embedded buttons, so the user can type a value or use a button
    ''' to fill it.
    ''' </summary>
    Friend WithEvents txtIrsaliyeNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtBelgeNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCariKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCariAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnKAPAT As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer1 and Timer2 are separate timers, so each can run on its own interval and be enabled on
    ''' its own.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents YeniSatırEkleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SatırDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÇekSenetDetaylarıGösterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The menu items declared around this strip are only attached to it where the designer adds
    ''' them to its Items collection.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents YeniSatırEkleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İşlemDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeçiliSatırlarıSilToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÇekSenetDetaylarıGösterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A grid column field gives typed access to that column, without looking it up by field name.
    ''' </summary>
    Friend WithEvents colCEKNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblYeniSatirUyarisi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' These three identifiers are held as String, so any numeric comparison or SQL parameter
    ''' typing has to convert them first.
    ''' </summary>
    Private FATURAKALEMSATIRIND As String
    Private STRIND As String
    Private STRBELGEIND As String

    Private STRACIKLAMA As String
    Private STRISLEMTIPI As String
    Private STRPORTFOYNO As String
    Private STRPARABIRIMI As String
    ''' <summary>
    ''' Despite the STR prefix, this field and those through STRBELGETARIH are Decimal or Date, so
    ''' text taken from an editor must be converted before assignment.
    ''' </summary>
    Private STRGUN As Decimal
    ''' <summary>
    ''' Until they are assigned, Date fields hold Date.MinValue and Decimal fields hold 0, so an
    ''' unset value cannot be told apart from a real zero amount.
    ''' </summary>
    Private STRVADE As Date
    Private STRORJVADE As Date
    Private STRKUR As Decimal
    Private STRDOVIZTUTAR As Decimal
    Private STRTUTAR As Decimal
    Private STRBELGETARIH As Date

End Class
