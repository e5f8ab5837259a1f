' Declares part of a DevExpress XtraForm, holding a designer-generated group control and GTIP text
' edit plus private string fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' WithEvents lets methods attach to this editor's events with Handles clauses.
    ''' </summary>
    Friend WithEvents txtGTIP As DevExpress.XtraEditors.TextEdit

#Region " - PRIVATES "
    ''' <summary>
    ''' Each of these string fields starts as Nothing until code assigns it.
    ''' </summary>
    Private ResimPath As String
    Private ResimPath1 As String
    Private ResimPath2 As String
    Private ResimPath3 As String
    Private ResimPath4 As String
    Private KAPATMA As String
    Private STOKTIPI As String
    Private DOGRUBARKOD As String
#End Region

End Class
