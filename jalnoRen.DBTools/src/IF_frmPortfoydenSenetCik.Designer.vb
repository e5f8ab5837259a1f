<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmPortfoydenSenetCik
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmPortfoydenSenetCik))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PORTFOYDEKICEKLERGD = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PORTFOYDEKICEKLERGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnKapat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTahsilEt = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PORTFOYDEKICEKLERGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PORTFOYDEKICEKLERGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.PORTFOYDEKICEKLERGD)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(806, 439)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Portföydeki Senetler"
        '
        'PORTFOYDEKICEKLERGD
        '
        Me.PORTFOYDEKICEKLERGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.PORTFOYDEKICEKLERGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PORTFOYDEKICEKLERGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PORTFOYDEKICEKLERGD.Location = New System.Drawing.Point(2, 20)
        Me.PORTFOYDEKICEKLERGD.MainView = Me.PORTFOYDEKICEKLERGW
        Me.PORTFOYDEKICEKLERGD.Name = "PORTFOYDEKICEKLERGD"
        Me.PORTFOYDEKICEKLERGD.Size = New System.Drawing.Size(802, 417)
        Me.PORTFOYDEKICEKLERGD.TabIndex = 6
        Me.PORTFOYDEKICEKLERGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.PORTFOYDEKICEKLERGW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GörünümüDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 48)
        '
        'GörünümüDüzenleToolStripMenuItem
        '
        Me.GörünümüDüzenleToolStripMenuItem.Name = "GörünümüDüzenleToolStripMenuItem"
        Me.GörünümüDüzenleToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.GörünümüDüzenleToolStripMenuItem.Text = "Görünümü Düzenle"
        '
        'GörünümüKaydetToolStripMenuItem
        '
        Me.GörünümüKaydetToolStripMenuItem.Name = "GörünümüKaydetToolStripMenuItem"
        Me.GörünümüKaydetToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.GörünümüKaydetToolStripMenuItem.Text = "Görünümü Kaydet"
        '
        'PORTFOYDEKICEKLERGW
        '
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.Options.UseFont = True
        Me.PORTFOYDEKICEKLERGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PORTFOYDEKICEKLERGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.PORTFOYDEKICEKLERGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.PORTFOYDEKICEKLERGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.PORTFOYDEKICEKLERGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PORTFOYDEKICEKLERGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PORTFOYDEKICEKLERGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.PORTFOYDEKICEKLERGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.PORTFOYDEKICEKLERGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PORTFOYDEKICEKLERGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PORTFOYDEKICEKLERGW.Appearance.Row.Options.UseBackColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.Row.Options.UseBorderColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.Row.Options.UseForeColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.Options.UseFont = True
        Me.PORTFOYDEKICEKLERGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.PORTFOYDEKICEKLERGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PORTFOYDEKICEKLERGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.PORTFOYDEKICEKLERGW.GridControl = Me.PORTFOYDEKICEKLERGD
        Me.PORTFOYDEKICEKLERGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.PORTFOYDEKICEKLERGW.Name = "PORTFOYDEKICEKLERGW"
        Me.PORTFOYDEKICEKLERGW.OptionsBehavior.Editable = False
        Me.PORTFOYDEKICEKLERGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.PORTFOYDEKICEKLERGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.Save
        Me.PORTFOYDEKICEKLERGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.PORTFOYDEKICEKLERGW.OptionsFilter.AllowFilterEditor = False
        Me.PORTFOYDEKICEKLERGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.PORTFOYDEKICEKLERGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.PORTFOYDEKICEKLERGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.PORTFOYDEKICEKLERGW.OptionsFind.AlwaysVisible = True
        Me.PORTFOYDEKICEKLERGW.OptionsFind.ClearFindOnClose = False
        Me.PORTFOYDEKICEKLERGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.PORTFOYDEKICEKLERGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.PORTFOYDEKICEKLERGW.OptionsFind.SearchInPreview = True
        Me.PORTFOYDEKICEKLERGW.OptionsFind.ShowClearButton = False
        Me.PORTFOYDEKICEKLERGW.OptionsFind.ShowCloseButton = False
        Me.PORTFOYDEKICEKLERGW.OptionsFind.ShowFindButton = False
        Me.PORTFOYDEKICEKLERGW.OptionsHint.ShowFooterHints = False
        Me.PORTFOYDEKICEKLERGW.OptionsLayout.Columns.AddNewColumns = False
        Me.PORTFOYDEKICEKLERGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.PORTFOYDEKICEKLERGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.PORTFOYDEKICEKLERGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.PORTFOYDEKICEKLERGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.PORTFOYDEKICEKLERGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.PORTFOYDEKICEKLERGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.PORTFOYDEKICEKLERGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.PORTFOYDEKICEKLERGW.OptionsMenu.ShowSplitItem = False
        Me.PORTFOYDEKICEKLERGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.PORTFOYDEKICEKLERGW.OptionsPrint.PrintFooter = False
        Me.PORTFOYDEKICEKLERGW.OptionsPrint.PrintGroupFooter = False
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.CheckBoxSelectorColumnWidth = 40
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.MultiSelect = True
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.ResetSelectionClickOutsideCheckboxSelector = True
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.PORTFOYDEKICEKLERGW.OptionsSelection.ShowCheckBoxSelectorInPrintExport = DevExpress.Utils.DefaultBoolean.[True]
        Me.PORTFOYDEKICEKLERGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.PORTFOYDEKICEKLERGW.OptionsView.ShowAutoFilterRow = True
        Me.PORTFOYDEKICEKLERGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.PORTFOYDEKICEKLERGW.OptionsView.ShowFooter = True
        Me.PORTFOYDEKICEKLERGW.OptionsView.ShowGroupPanel = False
        Me.PORTFOYDEKICEKLERGW.OptionsView.ShowIndicator = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnKapat)
        Me.GroupBox1.Controls.Add(Me.btnTahsilEt)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 451)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(806, 57)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'btnKapat
        '
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.Image = CType(resources.GetObject("btnKapat.Image"), System.Drawing.Image)
        Me.btnKapat.Location = New System.Drawing.Point(4, 11)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(88, 41)
        Me.btnKapat.TabIndex = 2
        Me.btnKapat.Text = "&Kapat"
        '
        'btnTahsilEt
        '
        Me.btnTahsilEt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTahsilEt.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnTahsilEt.Image = CType(resources.GetObject("btnTahsilEt.Image"), System.Drawing.Image)
        Me.btnTahsilEt.Location = New System.Drawing.Point(714, 11)
        Me.btnTahsilEt.Name = "btnTahsilEt"
        Me.btnTahsilEt.Size = New System.Drawing.Size(88, 41)
        Me.btnTahsilEt.TabIndex = 0
        Me.btnTahsilEt.Text = "&Tamam"
        '
        'frmPortfoydenSenetCik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKapat
        Me.ClientSize = New System.Drawing.Size(830, 520)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmPortfoydenSenetCik"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Portföyden Senet Çık"
        Me.TopMost = True
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PORTFOYDEKICEKLERGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PORTFOYDEKICEKLERGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnKapat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTahsilEt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PORTFOYDEKICEKLERGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents PORTFOYDEKICEKLERGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
