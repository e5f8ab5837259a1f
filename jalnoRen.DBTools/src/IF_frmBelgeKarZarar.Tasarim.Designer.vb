Partial Class IF_frmBelgeKarZarar
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmBelgeKarZarar))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.KARZARARANALIZGD = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DışaAktarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PdfKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HtmlKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.YazdırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KARZARARANALIZGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnIPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.BELGEIND = New System.Windows.Forms.Label()
        Me.BELGETURU = New System.Windows.Forms.Label()
        Me.ISLEMTIPI = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.KARZARARANALIZGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.KARZARARANALIZGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.KARZARARANALIZGD)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 19)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(880, 500)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Belge Kar Zarar Analizi"
        '
        'KARZARARANALIZGD
        '
        Me.KARZARARANALIZGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.KARZARARANALIZGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.KARZARARANALIZGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KARZARARANALIZGD.Location = New System.Drawing.Point(2, 21)
        Me.KARZARARANALIZGD.MainView = Me.KARZARARANALIZGW
        Me.KARZARARANALIZGD.Name = "KARZARARANALIZGD"
        Me.KARZARARANALIZGD.Size = New System.Drawing.Size(876, 477)
        Me.KARZARARANALIZGD.TabIndex = 4
        Me.KARZARARANALIZGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.KARZARARANALIZGW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GörünümüDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem, Me.ToolStripSeparator2, Me.DışaAktarToolStripMenuItem, Me.ToolStripSeparator1, Me.YazdırToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 104)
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(174, 6)
        '
        'DışaAktarToolStripMenuItem
        '
        Me.DışaAktarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PdfKaydetToolStripMenuItem, Me.ExcelKaydetToolStripMenuItem, Me.HtmlKaydetToolStripMenuItem})
        Me.DışaAktarToolStripMenuItem.Name = "DışaAktarToolStripMenuItem"
        Me.DışaAktarToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DışaAktarToolStripMenuItem.Text = "Dışa Aktar"
        '
        'PdfKaydetToolStripMenuItem
        '
        Me.PdfKaydetToolStripMenuItem.Name = "PdfKaydetToolStripMenuItem"
        Me.PdfKaydetToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PdfKaydetToolStripMenuItem.Text = "Pdf Kaydet"
        '
        'ExcelKaydetToolStripMenuItem
        '
        Me.ExcelKaydetToolStripMenuItem.Name = "ExcelKaydetToolStripMenuItem"
        Me.ExcelKaydetToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ExcelKaydetToolStripMenuItem.Text = "Excel Kaydet"
        '
        'HtmlKaydetToolStripMenuItem
        '
        Me.HtmlKaydetToolStripMenuItem.Name = "HtmlKaydetToolStripMenuItem"
        Me.HtmlKaydetToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.HtmlKaydetToolStripMenuItem.Text = "Html Kaydet"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(174, 6)
        '
        'YazdırToolStripMenuItem
        '
        Me.YazdırToolStripMenuItem.Name = "YazdırToolStripMenuItem"
        Me.YazdırToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+P]"
        Me.YazdırToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.YazdırToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.YazdırToolStripMenuItem.Text = "Yazdır"
        '
        'KARZARARANALIZGW
        '
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.KARZARARANALIZGW.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.Empty.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.KARZARARANALIZGW.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.KARZARARANALIZGW.Appearance.EvenRow.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.EvenRow.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.KARZARARANALIZGW.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.KARZARARANALIZGW.Appearance.FilterPanel.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.FilterPanel.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FixedLine.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.FocusedCell.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.FocusedCell.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.KARZARARANALIZGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.FooterPanel.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.KARZARARANALIZGW.Appearance.FooterPanel.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.GroupButton.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.GroupButton.Options.UseBorderColor = True
        Me.KARZARARANALIZGW.Appearance.GroupButton.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.GroupFooter.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.KARZARARANALIZGW.Appearance.GroupFooter.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.KARZARARANALIZGW.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.GroupPanel.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.GroupPanel.Options.UseFont = True
        Me.KARZARARANALIZGW.Appearance.GroupPanel.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.KARZARARANALIZGW.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.GroupRow.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.GroupRow.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.KARZARARANALIZGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.KARZARARANALIZGW.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.HorzLine.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.KARZARARANALIZGW.Appearance.OddRow.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.OddRow.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.KARZARARANALIZGW.Appearance.Preview.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.Preview.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.KARZARARANALIZGW.Appearance.Row.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.Row.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.RowSeparator.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.KARZARARANALIZGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.KARZARARANALIZGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.KARZARARANALIZGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.KARZARARANALIZGW.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.KARZARARANALIZGW.Appearance.VertLine.Options.UseBackColor = True
        Me.KARZARARANALIZGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.KARZARARANALIZGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.KARZARARANALIZGW.GridControl = Me.KARZARARANALIZGD
        Me.KARZARARANALIZGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.KARZARARANALIZGW.Name = "KARZARARANALIZGW"
        Me.KARZARARANALIZGW.OptionsBehavior.Editable = False
        Me.KARZARARANALIZGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.KARZARARANALIZGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.[Nothing]
        Me.KARZARARANALIZGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.KARZARARANALIZGW.OptionsFilter.AllowFilterEditor = False
        Me.KARZARARANALIZGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.KARZARARANALIZGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.KARZARARANALIZGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.KARZARARANALIZGW.OptionsFind.ClearFindOnClose = False
        Me.KARZARARANALIZGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.KARZARARANALIZGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.KARZARARANALIZGW.OptionsFind.SearchInPreview = True
        Me.KARZARARANALIZGW.OptionsFind.ShowClearButton = False
        Me.KARZARARANALIZGW.OptionsFind.ShowCloseButton = False
        Me.KARZARARANALIZGW.OptionsFind.ShowFindButton = False
        Me.KARZARARANALIZGW.OptionsHint.ShowFooterHints = False
        Me.KARZARARANALIZGW.OptionsLayout.Columns.AddNewColumns = False
        Me.KARZARARANALIZGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.KARZARARANALIZGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.KARZARARANALIZGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.KARZARARANALIZGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.KARZARARANALIZGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.KARZARARANALIZGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.KARZARARANALIZGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.KARZARARANALIZGW.OptionsMenu.ShowSplitItem = False
        Me.KARZARARANALIZGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.KARZARARANALIZGW.OptionsPrint.PrintFooter = False
        Me.KARZARARANALIZGW.OptionsPrint.PrintGroupFooter = False
        Me.KARZARARANALIZGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.KARZARARANALIZGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.KARZARARANALIZGW.OptionsView.EnableAppearanceEvenRow = True
        Me.KARZARARANALIZGW.OptionsView.EnableAppearanceOddRow = True
        Me.KARZARARANALIZGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.KARZARARANALIZGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.KARZARARANALIZGW.OptionsView.ShowFooter = True
        Me.KARZARARANALIZGW.OptionsView.ShowGroupPanel = False
        Me.KARZARARANALIZGW.OptionsView.ShowIndicator = False
        Me.KARZARARANALIZGW.PaintStyleName = "MixedXP"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnIPTAL)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 516)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(880, 54)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'btnIPTAL
        '
        Me.btnIPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIPTAL.ImageOptions.Image = CType(resources.GetObject("btnIPTAL.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIPTAL.Location = New System.Drawing.Point(779, 11)
        Me.btnIPTAL.Name = "btnIPTAL"
        Me.btnIPTAL.Size = New System.Drawing.Size(97, 38)
        Me.btnIPTAL.TabIndex = 1
        Me.btnIPTAL.Text = "İptal"
        '
        'BELGEIND
        '
        Me.BELGEIND.AutoSize = True
        Me.BELGEIND.Location = New System.Drawing.Point(652, 3)
        Me.BELGEIND.Name = "BELGEIND"
        Me.BELGEIND.Size = New System.Drawing.Size(55, 13)
        Me.BELGEIND.TabIndex = 4
        Me.BELGEIND.Text = "BELGEIND"
        Me.BELGEIND.Visible = False
        '
        'BELGETURU
        '
        Me.BELGETURU.AutoSize = True
        Me.BELGETURU.Location = New System.Drawing.Point(582, 3)
        Me.BELGETURU.Name = "BELGETURU"
        Me.BELGETURU.Size = New System.Drawing.Size(64, 13)
        Me.BELGETURU.TabIndex = 5
        Me.BELGETURU.Text = "BELGETURU"
        Me.BELGETURU.Visible = False
        '
        'ISLEMTIPI
        '
        Me.ISLEMTIPI.AutoSize = True
        Me.ISLEMTIPI.Location = New System.Drawing.Point(520, 3)
        Me.ISLEMTIPI.Name = "ISLEMTIPI"
        Me.ISLEMTIPI.Size = New System.Drawing.Size(56, 13)
        Me.ISLEMTIPI.TabIndex = 6
        Me.ISLEMTIPI.Text = "ISLEMTIPI"
        Me.ISLEMTIPI.Visible = False
        '
        'IF_frmBelgeKarZarar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIPTAL
        Me.ClientSize = New System.Drawing.Size(904, 582)
        Me.Controls.Add(Me.ISLEMTIPI)
        Me.Controls.Add(Me.BELGETURU)
        Me.Controls.Add(Me.BELGEIND)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IF_frmBelgeKarZarar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kar Zarar Analizi"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.KARZARARANALIZGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.KARZARARANALIZGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
