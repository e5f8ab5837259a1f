<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmStokEnvanter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokEnvanter))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.STOKENVANTERGD = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STOKENVANTERGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnIPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.STOKIND = New System.Windows.Forms.Label()
        Me.MALINCINSI = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.STOKENVANTERGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.STOKENVANTERGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.STOKENVANTERGD)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 39)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(368, 287)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Stok Envanter Bilgisi"
        '
        'STOKENVANTERGD
        '
        Me.STOKENVANTERGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.STOKENVANTERGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.STOKENVANTERGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.STOKENVANTERGD.Location = New System.Drawing.Point(2, 20)
        Me.STOKENVANTERGD.MainView = Me.STOKENVANTERGW
        Me.STOKENVANTERGD.Name = "STOKENVANTERGD"
        Me.STOKENVANTERGD.Size = New System.Drawing.Size(364, 265)
        Me.STOKENVANTERGD.TabIndex = 4
        Me.STOKENVANTERGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.STOKENVANTERGW})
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
        'STOKENVANTERGW
        '
        Me.STOKENVANTERGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.STOKENVANTERGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.STOKENVANTERGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.STOKENVANTERGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.STOKENVANTERGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.STOKENVANTERGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.STOKENVANTERGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.STOKENVANTERGW.Appearance.FocusedRow.Options.UseFont = True
        Me.STOKENVANTERGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.STOKENVANTERGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.STOKENVANTERGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.STOKENVANTERGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.STOKENVANTERGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.STOKENVANTERGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.STOKENVANTERGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.STOKENVANTERGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.STOKENVANTERGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.STOKENVANTERGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.STOKENVANTERGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.STOKENVANTERGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.STOKENVANTERGW.Appearance.Row.Options.UseBackColor = True
        Me.STOKENVANTERGW.Appearance.Row.Options.UseBorderColor = True
        Me.STOKENVANTERGW.Appearance.Row.Options.UseForeColor = True
        Me.STOKENVANTERGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.STOKENVANTERGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.STOKENVANTERGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.STOKENVANTERGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.STOKENVANTERGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.STOKENVANTERGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.STOKENVANTERGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.STOKENVANTERGW.Appearance.SelectedRow.Options.UseFont = True
        Me.STOKENVANTERGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.STOKENVANTERGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.STOKENVANTERGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.STOKENVANTERGW.GridControl = Me.STOKENVANTERGD
        Me.STOKENVANTERGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.STOKENVANTERGW.Name = "STOKENVANTERGW"
        Me.STOKENVANTERGW.OptionsBehavior.Editable = False
        Me.STOKENVANTERGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.STOKENVANTERGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.ApplyAndKeepFocusedRow
        Me.STOKENVANTERGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.STOKENVANTERGW.OptionsFilter.AllowFilterEditor = False
        Me.STOKENVANTERGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.STOKENVANTERGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.STOKENVANTERGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.STOKENVANTERGW.OptionsFind.ClearFindOnClose = False
        Me.STOKENVANTERGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.STOKENVANTERGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.STOKENVANTERGW.OptionsFind.SearchInPreview = True
        Me.STOKENVANTERGW.OptionsFind.ShowClearButton = False
        Me.STOKENVANTERGW.OptionsFind.ShowCloseButton = False
        Me.STOKENVANTERGW.OptionsFind.ShowFindButton = False
        Me.STOKENVANTERGW.OptionsHint.ShowFooterHints = False
        Me.STOKENVANTERGW.OptionsLayout.Columns.AddNewColumns = False
        Me.STOKENVANTERGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.STOKENVANTERGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.STOKENVANTERGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.STOKENVANTERGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.STOKENVANTERGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.STOKENVANTERGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.STOKENVANTERGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.STOKENVANTERGW.OptionsMenu.ShowSplitItem = False
        Me.STOKENVANTERGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.STOKENVANTERGW.OptionsPrint.PrintFooter = False
        Me.STOKENVANTERGW.OptionsPrint.PrintGroupFooter = False
        Me.STOKENVANTERGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.STOKENVANTERGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.STOKENVANTERGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.STOKENVANTERGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.STOKENVANTERGW.OptionsView.ShowFooter = True
        Me.STOKENVANTERGW.OptionsView.ShowGroupPanel = False
        Me.STOKENVANTERGW.OptionsView.ShowIndicator = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnIPTAL)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 323)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 54)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'btnIPTAL
        '
        Me.btnIPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIPTAL.ImageOptions.Image = CType(resources.GetObject("btnIPTAL.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIPTAL.Location = New System.Drawing.Point(268, 11)
        Me.btnIPTAL.Name = "btnIPTAL"
        Me.btnIPTAL.Size = New System.Drawing.Size(97, 38)
        Me.btnIPTAL.TabIndex = 1
        Me.btnIPTAL.Text = "Kapat"
        '
        'STOKIND
        '
        Me.STOKIND.AutoSize = True
        Me.STOKIND.Location = New System.Drawing.Point(191, -1)
        Me.STOKIND.Name = "STOKIND"
        Me.STOKIND.Size = New System.Drawing.Size(51, 13)
        Me.STOKIND.TabIndex = 4
        Me.STOKIND.Text = "STOKIND"
        Me.STOKIND.Visible = False
        '
        'MALINCINSI
        '
        Me.MALINCINSI.AutoSize = True
        Me.MALINCINSI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MALINCINSI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MALINCINSI.Location = New System.Drawing.Point(95, 12)
        Me.MALINCINSI.Name = "MALINCINSI"
        Me.MALINCINSI.Size = New System.Drawing.Size(74, 13)
        Me.MALINCINSI.TabIndex = 6
        Me.MALINCINSI.Text = "MALINCINSI"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(17, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Malın Cinsi :"
        '
        'IF_frmStokEnvanter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIPTAL
        Me.ClientSize = New System.Drawing.Size(392, 389)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MALINCINSI)
        Me.Controls.Add(Me.STOKIND)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmStokEnvanter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stok Envanter"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.STOKENVANTERGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.STOKENVANTERGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnIPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents STOKENVANTERGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents STOKENVANTERGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents STOKIND As System.Windows.Forms.Label
    Public WithEvents MALINCINSI As System.Windows.Forms.Label
End Class
