<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmEskiBelgeler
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmEskiBelgeler))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ESKIBELGEGD = New DevExpress.XtraGrid.GridControl()
        Me.components = New System.ComponentModel.Container()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ESKIBELGEGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDuzenle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKapat = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BELGETIPI = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ESKIBELGEGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ESKIBELGEGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.ESKIBELGEGD)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(12, 31)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(641, 342)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Belgeler"
        '
        'ESKIBELGEGD
        '
        Me.ESKIBELGEGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.ESKIBELGEGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ESKIBELGEGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ESKIBELGEGD.Location = New System.Drawing.Point(2, 21)
        Me.ESKIBELGEGD.MainView = Me.ESKIBELGEGW
        Me.ESKIBELGEGD.Name = "ESKIBELGEGD"
        Me.ESKIBELGEGD.Size = New System.Drawing.Size(637, 319)
        Me.ESKIBELGEGD.TabIndex = 5
        Me.ESKIBELGEGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ESKIBELGEGW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DüzenleToolStripMenuItem, Me.ToolStripSeparator1, Me.GörünümüDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 76)
        '
        'DüzenleToolStripMenuItem
        '
        Me.DüzenleToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DüzenleToolStripMenuItem.Name = "DüzenleToolStripMenuItem"
        Me.DüzenleToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DüzenleToolStripMenuItem.Text = "Düzenle"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(174, 6)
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
        'ESKIBELGEGW
        '
        Me.ESKIBELGEGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ESKIBELGEGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.ESKIBELGEGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.ESKIBELGEGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ESKIBELGEGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.ESKIBELGEGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ESKIBELGEGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.ESKIBELGEGW.Appearance.FocusedRow.Options.UseFont = True
        Me.ESKIBELGEGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ESKIBELGEGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ESKIBELGEGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.ESKIBELGEGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.ESKIBELGEGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.ESKIBELGEGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.ESKIBELGEGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ESKIBELGEGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ESKIBELGEGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.ESKIBELGEGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.ESKIBELGEGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ESKIBELGEGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ESKIBELGEGW.Appearance.Row.Options.UseBackColor = True
        Me.ESKIBELGEGW.Appearance.Row.Options.UseBorderColor = True
        Me.ESKIBELGEGW.Appearance.Row.Options.UseForeColor = True
        Me.ESKIBELGEGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.ESKIBELGEGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ESKIBELGEGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ESKIBELGEGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ESKIBELGEGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.ESKIBELGEGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ESKIBELGEGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.ESKIBELGEGW.Appearance.SelectedRow.Options.UseFont = True
        Me.ESKIBELGEGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ESKIBELGEGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ESKIBELGEGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ESKIBELGEGW.GridControl = Me.ESKIBELGEGD
        Me.ESKIBELGEGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.ESKIBELGEGW.Name = "ESKIBELGEGW"
        Me.ESKIBELGEGW.OptionsBehavior.Editable = False
        Me.ESKIBELGEGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.ESKIBELGEGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.[Nothing]
        Me.ESKIBELGEGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ESKIBELGEGW.OptionsFilter.AllowFilterEditor = False
        Me.ESKIBELGEGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.ESKIBELGEGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.ESKIBELGEGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.ESKIBELGEGW.OptionsFind.AlwaysVisible = True
        Me.ESKIBELGEGW.OptionsFind.ClearFindOnClose = False
        Me.ESKIBELGEGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.ESKIBELGEGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.ESKIBELGEGW.OptionsFind.SearchInPreview = True
        Me.ESKIBELGEGW.OptionsFind.ShowClearButton = False
        Me.ESKIBELGEGW.OptionsFind.ShowCloseButton = False
        Me.ESKIBELGEGW.OptionsFind.ShowFindButton = False
        Me.ESKIBELGEGW.OptionsHint.ShowFooterHints = False
        Me.ESKIBELGEGW.OptionsLayout.Columns.AddNewColumns = False
        Me.ESKIBELGEGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.ESKIBELGEGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.ESKIBELGEGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.ESKIBELGEGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.ESKIBELGEGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.ESKIBELGEGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.ESKIBELGEGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.ESKIBELGEGW.OptionsMenu.ShowSplitItem = False
        Me.ESKIBELGEGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.ESKIBELGEGW.OptionsPrint.PrintFooter = False
        Me.ESKIBELGEGW.OptionsPrint.PrintGroupFooter = False
        Me.ESKIBELGEGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ESKIBELGEGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.ESKIBELGEGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.ESKIBELGEGW.OptionsView.ShowAutoFilterRow = True
        Me.ESKIBELGEGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.ESKIBELGEGW.OptionsView.ShowFooter = True
        Me.ESKIBELGEGW.OptionsView.ShowGroupPanel = False
        Me.ESKIBELGEGW.OptionsView.ShowIndicator = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnDuzenle)
        Me.GroupBox1.Controls.Add(Me.btnKapat)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 371)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(641, 51)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'btnDuzenle
        '
        Me.btnDuzenle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDuzenle.ImageOptions.Image = CType(resources.GetObject("btnDuzenle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDuzenle.Location = New System.Drawing.Point(543, 11)
        Me.btnDuzenle.Name = "btnDuzenle"
        Me.btnDuzenle.Size = New System.Drawing.Size(94, 35)
        Me.btnDuzenle.TabIndex = 1
        Me.btnDuzenle.Text = "&Düzenle"
        '
        'btnKapat
        '
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.Location = New System.Drawing.Point(4, 11)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(94, 35)
        Me.btnKapat.TabIndex = 0
        Me.btnKapat.Text = "&Kapat"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Belge Tipi :"
        '
        'BELGETIPI
        '
        Me.BELGETIPI.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BELGETIPI.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.BELGETIPI.Appearance.Options.UseFont = True
        Me.BELGETIPI.Appearance.Options.UseForeColor = True
        Me.BELGETIPI.Location = New System.Drawing.Point(72, 12)
        Me.BELGETIPI.Name = "BELGETIPI"
        Me.BELGETIPI.Size = New System.Drawing.Size(57, 13)
        Me.BELGETIPI.TabIndex = 4
        Me.BELGETIPI.Text = "BELGETIPI"
        '
        'IF_frmEskiBelgeler
        '
        Me.AcceptButton = Me.btnDuzenle
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKapat
        Me.ClientSize = New System.Drawing.Size(665, 434)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.BELGETIPI)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "IF_frmEskiBelgeler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ESKIBELGEGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ESKIBELGEGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnKapat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDuzenle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ESKIBELGEGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents ESKIBELGEGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BELGETIPI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
