<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBarkodUretSablon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmBarkodUretSablon))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BARKODSABLONLARIGD = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BARKODSABLONLARIGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnYeni = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_IPTAL = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.BARKODSABLONLARIGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BARKODSABLONLARIGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BARKODSABLONLARIGD)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(297, 190)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Barkod Şablonları"
        '
        'BARKODSABLONLARIGD
        '
        Me.BARKODSABLONLARIGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.BARKODSABLONLARIGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BARKODSABLONLARIGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BARKODSABLONLARIGD.Location = New System.Drawing.Point(2, 20)
        Me.BARKODSABLONLARIGD.MainView = Me.BARKODSABLONLARIGW
        Me.BARKODSABLONLARIGD.Name = "BARKODSABLONLARIGD"
        Me.BARKODSABLONLARIGD.Size = New System.Drawing.Size(293, 168)
        Me.BARKODSABLONLARIGD.TabIndex = 4
        Me.BARKODSABLONLARIGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BARKODSABLONLARIGW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GörünümüKaydetToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(172, 26)
        '
        'GörünümüKaydetToolStripMenuItem
        '
        Me.GörünümüKaydetToolStripMenuItem.Name = "GörünümüKaydetToolStripMenuItem"
        Me.GörünümüKaydetToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.GörünümüKaydetToolStripMenuItem.Text = "Görünümü Kaydet"
        '
        'BARKODSABLONLARIGW
        '
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.Options.UseFont = True
        Me.BARKODSABLONLARIGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.BARKODSABLONLARIGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BARKODSABLONLARIGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.BARKODSABLONLARIGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.BARKODSABLONLARIGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.BARKODSABLONLARIGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BARKODSABLONLARIGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BARKODSABLONLARIGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BARKODSABLONLARIGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.BARKODSABLONLARIGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.BARKODSABLONLARIGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BARKODSABLONLARIGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BARKODSABLONLARIGW.Appearance.Row.Options.UseBackColor = True
        Me.BARKODSABLONLARIGW.Appearance.Row.Options.UseBorderColor = True
        Me.BARKODSABLONLARIGW.Appearance.Row.Options.UseForeColor = True
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.Options.UseFont = True
        Me.BARKODSABLONLARIGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.BARKODSABLONLARIGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BARKODSABLONLARIGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.BARKODSABLONLARIGW.GridControl = Me.BARKODSABLONLARIGD
        Me.BARKODSABLONLARIGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.BARKODSABLONLARIGW.Name = "BARKODSABLONLARIGW"
        Me.BARKODSABLONLARIGW.OptionsBehavior.Editable = False
        Me.BARKODSABLONLARIGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.BARKODSABLONLARIGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.Cancel
        Me.BARKODSABLONLARIGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.BARKODSABLONLARIGW.OptionsFilter.AllowFilterEditor = False
        Me.BARKODSABLONLARIGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.BARKODSABLONLARIGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.BARKODSABLONLARIGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.BARKODSABLONLARIGW.OptionsFind.ClearFindOnClose = False
        Me.BARKODSABLONLARIGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.BARKODSABLONLARIGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.BARKODSABLONLARIGW.OptionsFind.SearchInPreview = True
        Me.BARKODSABLONLARIGW.OptionsFind.ShowClearButton = False
        Me.BARKODSABLONLARIGW.OptionsFind.ShowCloseButton = False
        Me.BARKODSABLONLARIGW.OptionsFind.ShowFindButton = False
        Me.BARKODSABLONLARIGW.OptionsHint.ShowFooterHints = False
        Me.BARKODSABLONLARIGW.OptionsLayout.Columns.AddNewColumns = False
        Me.BARKODSABLONLARIGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.BARKODSABLONLARIGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.BARKODSABLONLARIGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.BARKODSABLONLARIGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.BARKODSABLONLARIGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.BARKODSABLONLARIGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.BARKODSABLONLARIGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.BARKODSABLONLARIGW.OptionsMenu.ShowSplitItem = False
        Me.BARKODSABLONLARIGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.BARKODSABLONLARIGW.OptionsPrint.PrintFooter = False
        Me.BARKODSABLONLARIGW.OptionsPrint.PrintGroupFooter = False
        Me.BARKODSABLONLARIGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BARKODSABLONLARIGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.BARKODSABLONLARIGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.BARKODSABLONLARIGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BARKODSABLONLARIGW.OptionsView.ShowGroupPanel = False
        Me.BARKODSABLONLARIGW.OptionsView.ShowIndicator = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnYeni)
        Me.GroupBox1.Controls.Add(Me.BTN_IPTAL)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(297, 53)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'btnYeni
        '
        Me.btnYeni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYeni.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnYeni.Appearance.Options.UseFont = True
        Me.btnYeni.Image = CType(resources.GetObject("btnYeni.Image"), System.Drawing.Image)
        Me.btnYeni.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnYeni.Location = New System.Drawing.Point(208, 12)
        Me.btnYeni.Name = "btnYeni"
        Me.btnYeni.Size = New System.Drawing.Size(83, 35)
        Me.btnYeni.TabIndex = 48
        Me.btnYeni.Text = "&Seç"
        '
        'BTN_IPTAL
        '
        Me.BTN_IPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_IPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTN_IPTAL.Image = CType(resources.GetObject("BTN_IPTAL.Image"), System.Drawing.Image)
        Me.BTN_IPTAL.Location = New System.Drawing.Point(5, 12)
        Me.BTN_IPTAL.Name = "BTN_IPTAL"
        Me.BTN_IPTAL.Size = New System.Drawing.Size(79, 35)
        Me.BTN_IPTAL.TabIndex = 46
        Me.BTN_IPTAL.Text = "&Kapat"
        '
        'frmBarkodUretSablonlar
        '
        Me.AcceptButton = Me.btnYeni
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_IPTAL
        Me.ClientSize = New System.Drawing.Size(322, 268)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmBarkodUretSablonlar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barkod Üretme Şablonları"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.BARKODSABLONLARIGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BARKODSABLONLARIGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BARKODSABLONLARIGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents BARKODSABLONLARIGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnYeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_IPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
