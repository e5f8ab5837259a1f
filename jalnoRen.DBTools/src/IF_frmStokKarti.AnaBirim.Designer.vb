Partial Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokKarti))
        Dim EAN13Generator1 As DevExpress.XtraPrinting.BarCode.EAN13Generator = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        CType(Me.URUNKATEGORIGW.OptionsFilter, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFilter).UseNewCustomFilterDialog = True
        CType(Me.URUNKATEGORIGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ClearFindOnClose = False
        CType(Me.URUNKATEGORIGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).FindMode = DevExpress.XtraEditors.FindMode.Always
        CType(Me.URUNKATEGORIGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.URUNKATEGORIGW.OptionsFind.SearchInPreview = True
        CType(Me.URUNKATEGORIGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ShowClearButton = False
        CType(Me.URUNKATEGORIGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ShowCloseButton = False
        CType(Me.URUNKATEGORIGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ShowFindButton = False
        Me.URUNKATEGORIGW.OptionsHint.ShowFooterHints = False
        Me.URUNKATEGORIGW.OptionsLayout.Columns.AddNewColumns = False
        Me.URUNKATEGORIGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.URUNKATEGORIGW.OptionsMenu.EnableFooterMenu = False
        Me.URUNKATEGORIGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.URUNKATEGORIGW.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.URUNKATEGORIGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.URUNKATEGORIGW.OptionsPrint.PrintFooter = False
        Me.URUNKATEGORIGW.OptionsPrint.PrintGroupFooter = False
        Me.URUNKATEGORIGW.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.URUNKATEGORIGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.URUNKATEGORIGW.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.URUNKATEGORIGW.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.URUNKATEGORIGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.URUNKATEGORIGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        CType(Me.URUNKATEGORIGW.OptionsView, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsView).ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.URUNKATEGORIGW.OptionsView.ShowGroupPanel = False
        Me.URUNKATEGORIGW.OptionsView.ShowIndicator = False
        Me.URUNKATEGORIGW.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Indicator
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BirimDüzenleToolStripMenuItem, Me.VarsayılanBirimOlarakSeçToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(216, 48)
        '
        'BirimDüzenleToolStripMenuItem
        '
        Me.BirimDüzenleToolStripMenuItem.Image = CType(resources.GetObject("BirimDüzenleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BirimDüzenleToolStripMenuItem.Name = "BirimDüzenleToolStripMenuItem"
        Me.BirimDüzenleToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.BirimDüzenleToolStripMenuItem.Text = "Birim Düzenle"
        '
        'VarsayılanBirimOlarakSeçToolStripMenuItem
        '
        Me.VarsayılanBirimOlarakSeçToolStripMenuItem.Image = CType(resources.GetObject("VarsayılanBirimOlarakSeçToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VarsayılanBirimOlarakSeçToolStripMenuItem.Name = "VarsayılanBirimOlarakSeçToolStripMenuItem"
        Me.VarsayılanBirimOlarakSeçToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VarsayılanBirimOlarakSeçToolStripMenuItem.Text = "Varsayılan Birim Olarak Seç"
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl25.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl25.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl25.CaptionLocation = DevExpress.Utils.Locations.Right
        Me.GroupControl25.Controls.Add(Me.SimpleButton19)
        Me.GroupControl25.Controls.Add(Me.SimpleButton9)
        Me.GroupControl25.Controls.Add(Me.SimpleButton2)
        Me.GroupControl25.Controls.Add(Me.TXT_KATEGORI)
        Me.GroupControl25.Location = New System.Drawing.Point(7, 99)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(617, 40)
        Me.GroupControl25.TabIndex = 0
        Me.GroupControl25.Text = "Kategori"
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton19.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton19.ImageOptions.Image = CType(resources.GetObject("SimpleButton19.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton19.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton19.Location = New System.Drawing.Point(590, 3)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(24, 15)
        Me.SimpleButton19.TabIndex = 12
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton9.ImageOptions.Image = CType(resources.GetObject("SimpleButton9.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton9.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton9.Location = New System.Drawing.Point(574, 20)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton9.TabIndex = 2
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(595, 20)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton2.TabIndex = 1
        '
        'TXT_KATEGORI
        '
        Me.TXT_KATEGORI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_KATEGORI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_KATEGORI.Name = "TXT_KATEGORI"
        Me.TXT_KATEGORI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_KATEGORI.Properties.Appearance.Options.UseFont = True
        Me.TXT_KATEGORI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_KATEGORI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TXT_KATEGORI.Size = New System.Drawing.Size(575, 20)
        Me.TXT_KATEGORI.TabIndex = 0
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl21.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl21.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl21.CaptionLocation = DevExpress.Utils.Locations.Right
        Me.GroupControl21.Controls.Add(Me.SimpleButton8)
        Me.GroupControl21.Controls.Add(Me.TXT_MARKA)
        Me.GroupControl21.Location = New System.Drawing.Point(7, 7)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(617, 40)
        Me.GroupControl21.TabIndex = 1
        Me.GroupControl21.Text = "Marka"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton8.ImageOptions.Image = CType(resources.GetObject("SimpleButton8.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton8.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton8.Location = New System.Drawing.Point(595, 20)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton8.TabIndex = 1
        '
        'TXT_MARKA
        '
        Me.TXT_MARKA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MARKA.Location = New System.Drawing.Point(0, 20)
        Me.TXT_MARKA.Name = "TXT_MARKA"
        Me.TXT_MARKA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_MARKA.Properties.Appearance.Options.UseFont = True
        Me.TXT_MARKA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_MARKA.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TXT_MARKA.Size = New System.Drawing.Size(596, 20)
        Me.TXT_MARKA.TabIndex = 0
        '
        'BENZERURUNGD
        '
        Me.BENZERURUNGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BENZERURUNGD.Location = New System.Drawing.Point(7, 64)
        Me.BENZERURUNGD.MainView = Me.BENZERURUNGW
        Me.BENZERURUNGD.Name = "BENZERURUNGD"
        Me.BENZERURUNGD.Size = New System.Drawing.Size(615, 359)
        Me.BENZERURUNGD.TabIndex = 5
        Me.BENZERURUNGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BENZERURUNGW})
        '
        'BENZERURUNGW
        '
        Me.BENZERURUNGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BENZERURUNGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.BENZERURUNGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.BENZERURUNGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BENZERURUNGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.BENZERURUNGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.BENZERURUNGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.BENZERURUNGW.Appearance.FocusedRow.Options.UseFont = True
        Me.BENZERURUNGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.BENZERURUNGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.BENZERURUNGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.BENZERURUNGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BENZERURUNGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BENZERURUNGW.Appearance.Row.Options.UseBackColor = True
        Me.BENZERURUNGW.Appearance.Row.Options.UseBorderColor = True
        Me.BENZERURUNGW.Appearance.Row.Options.UseForeColor = True
        Me.BENZERURUNGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.BENZERURUNGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BENZERURUNGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BENZERURUNGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BENZERURUNGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.BENZERURUNGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.BENZERURUNGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.BENZERURUNGW.Appearance.SelectedRow.Options.UseFont = True
        Me.BENZERURUNGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.BENZERURUNGW.GridControl = Me.BENZERURUNGD
        Me.BENZERURUNGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.BENZERURUNGW.Name = "BENZERURUNGW"
        Me.BENZERURUNGW.OptionsBehavior.Editable = False
        Me.BENZERURUNGW.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.BENZERURUNGW.OptionsCustomization.AllowFilter = False
        Me.BENZERURUNGW.OptionsCustomization.AllowGroup = False
        Me.BENZERURUNGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.Nothing
        CType(Me.BENZERURUNGW.OptionsFilter, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFilter).AllowColumnMRUFilterList = False
        CType(Me.BENZERURUNGW.OptionsFilter, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFilter).AllowFilterEditor = False
        CType(Me.BENZERURUNGW.OptionsFilter, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFilter).AllowMultiSelectInCheckedFilterPopup = False
        CType(Me.BENZERURUNGW.OptionsFilter, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFilter).FilterEditorUseMenuForOperandsAndOperators = False
        CType(Me.BENZERURUNGW.OptionsFilter, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFilter).ShowAllTableValuesInCheckedFilterPopup = False
        CType(Me.BENZERURUNGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).AllowFindPanel = False
        CType(Me.BENZERURUNGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ClearFindOnClose = False
        CType(Me.BENZERURUNGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        CType(Me.BENZERURUNGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).HighlightFindResults = False
        CType(Me.BENZERURUNGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ShowClearButton = False
        CType(Me.BENZERURUNGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ShowCloseButton = False
        CType(Me.BENZERURUNGW.OptionsFind, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsFind).ShowFindButton = False
        Me.BENZERURUNGW.OptionsHint.ShowFooterHints = False
        Me.BENZERURUNGW.OptionsLayout.Columns.AddNewColumns = False
        Me.BENZERURUNGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.BENZERURUNGW.OptionsMenu.EnableFooterMenu = False
        Me.BENZERURUNGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.BENZERURUNGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.BENZERURUNGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.BENZERURUNGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.BENZERURUNGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.BENZERURUNGW.OptionsPrint.PrintFooter = False
        Me.BENZERURUNGW.OptionsPrint.PrintGroupFooter = False
        Me.BENZERURUNGW.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.BENZERURUNGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BENZERURUNGW.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.BENZERURUNGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.BENZERURUNGW.OptionsSelection.ShowCheckBoxSelectorInPrintExport = DevExpress.Utils.DefaultBoolean.[True]
        Me.BENZERURUNGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        CType(Me.BENZERURUNGW.OptionsView, DevExpress.XtraGrid.Views.Base.ColumnViewOptionsView).ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BENZERURUNGW.OptionsView.ShowGroupPanel = False
        Me.BENZERURUNGW.ViewCaption = "Benzer Ürünler"
        '
        'GroupControl42
        '
        Me.GroupControl42.Controls.Add(Me.SimpleButton10)
        Me.GroupControl42.Controls.Add(Me.btnUrunEkle)
        Me.GroupControl42.Controls.Add(Me.btnUrunSil)
        Me.GroupControl42.Location = New System.Drawing.Point(7, 7)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(615, 58)
        Me.GroupControl42.TabIndex = 4
        Me.GroupControl42.Text = "Benzer Ürün İşlemleri"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton10.ImageOptions.Image = CType(resources.GetObject("SimpleButton10.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton10.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton10.Location = New System.Drawing.Point(588, 3)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(24, 15)
        Me.SimpleButton10.TabIndex = 10
        '
        'btnUrunEkle
        '
        Me.btnUrunEkle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUrunEkle.ImageOptions.Image = CType(resources.GetObject("btnUrunEkle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUrunEkle.Location = New System.Drawing.Point(395, 22)
        Me.btnUrunEkle.Name = "btnUrunEkle"
        Me.btnUrunEkle.Size = New System.Drawing.Size(107, 32)
        Me.btnUrunEkle.TabIndex = 8
        Me.btnUrunEkle.Text = "Yeni Ürün Ekle"
        '
        'btnUrunSil
        '
        Me.btnUrunSil.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUrunSil.ImageOptions.Image = CType(resources.GetObject("btnUrunSil.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUrunSil.Location = New System.Drawing.Point(505, 22)
        Me.btnUrunSil.Name = "btnUrunSil"
        Me.btnUrunSil.Size = New System.Drawing.Size(107, 32)
        Me.btnUrunSil.TabIndex = 5
        Me.btnUrunSil.Text = "Ürün Sil"
        '
        'GroupControl20
        '
        Me.GroupControl20.Controls.Add(Me.btnTumBirimleriGoster)
        Me.GroupControl20.Controls.Add(Me.XtraTabControl3)
        Me.GroupControl20.Location = New System.Drawing.Point(7, 7)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(619, 416)
        Me.GroupControl20.TabIndex = 0
        Me.GroupControl20.Text = "Fiyat && Birim İşlemleri"
        '
        'btnTumBirimleriGoster
        '
        Me.btnTumBirimleriGoster.Appearance.BackColor = System.Drawing.Color.White
        Me.btnTumBirimleriGoster.Appearance.Options.UseBackColor = True
        Me.btnTumBirimleriGoster.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnTumBirimleriGoster.ImageOptions.Image = CType(resources.GetObject("btnTumBirimleriGoster.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTumBirimleriGoster.Location = New System.Drawing.Point(481, 22)
        Me.btnTumBirimleriGoster.Name = "btnTumBirimleriGoster"
        Me.btnTumBirimleriGoster.Size = New System.Drawing.Size(129, 22)
        Me.btnTumBirimleriGoster.TabIndex = 206
        Me.btnTumBirimleriGoster.Text = "Tüm Birimleri Göster"
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl3.Location = New System.Drawing.Point(2, 20)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage12
        Me.XtraTabControl3.Size = New System.Drawing.Size(615, 394)
        Me.XtraTabControl3.TabIndex = 205
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage12})
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Controls.Add(Me.Panel1)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(609, 366)
        Me.XtraTabPage12.Text = "Ana Birim"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(609, 366)
        Me.Panel1.TabIndex = 204
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupControl22)
        Me.GroupBox4.Controls.Add(Me.GroupControl31)
        Me.GroupBox4.Controls.Add(Me.GroupControl32)
        Me.GroupBox4.Controls.Add(Me.GroupControl47)
        Me.GroupBox4.Controls.Add(Me.GroupControl48)
        Me.GroupBox4.Controls.Add(Me.GroupControl49)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 277)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(581, 76)
        Me.GroupBox4.TabIndex = 200
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ebat Tanımları"
        '
        'GroupControl22
        '
        Me.GroupControl22.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl22.Appearance.Options.UseBackColor = True
        Me.GroupControl22.Controls.Add(Me.TXT_AGIRLIK)
        Me.GroupControl22.Location = New System.Drawing.Point(295, 23)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl22.TabIndex = 20
        Me.GroupControl22.Text = "Ağırlık (kg)"
        '
        'TXT_AGIRLIK
        '
        Me.TXT_AGIRLIK.EditValue = "0"
        Me.TXT_AGIRLIK.Location = New System.Drawing.Point(0, 20)
        Me.TXT_AGIRLIK.Name = "TXT_AGIRLIK"
        Me.TXT_AGIRLIK.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_AGIRLIK.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_AGIRLIK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_AGIRLIK.Properties.Mask.EditMask = "n"
        Me.TXT_AGIRLIK.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_AGIRLIK.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_AGIRLIK.Properties.MaxLength = 15
        Me.TXT_AGIRLIK.Size = New System.Drawing.Size(88, 20)
        Me.TXT_AGIRLIK.TabIndex = 0
        '
        'GroupControl31
        '
        Me.GroupControl31.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl31.Appearance.Options.UseBackColor = True
        Me.GroupControl31.Controls.Add(Me.TXT_YUKSEKLIK)
        Me.GroupControl31.Location = New System.Drawing.Point(12, 23)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl31.TabIndex = 17
        Me.GroupControl31.Text = "Yükseklik (cm)"
        '
        'TXT_YUKSEKLIK
        '
        Me.TXT_YUKSEKLIK.EditValue = "0"
        Me.TXT_YUKSEKLIK.Location = New System.Drawing.Point(0, 20)
        Me.TXT_YUKSEKLIK.Name = "TXT_YUKSEKLIK"
        Me.TXT_YUKSEKLIK.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_YUKSEKLIK.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_YUKSEKLIK.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_YUKSEKLIK.Properties.Mask.EditMask = "n"
        Me.TXT_YUKSEKLIK.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_YUKSEKLIK.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_YUKSEKLIK.Properties.MaxLength = 15
        Me.TXT_YUKSEKLIK.Size = New System.Drawing.Size(88, 20)
        Me.TXT_YUKSEKLIK.TabIndex = 0
        '
        'GroupControl32
        '
        Me.GroupControl32.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl32.Appearance.Options.UseBackColor = True
        Me.GroupControl32.Controls.Add(Me.TXT_EN)
        Me.GroupControl32.Location = New System.Drawing.Point(107, 22)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl32.TabIndex = 18
        Me.GroupControl32.Text = "En (cm)"
        '
        'TXT_EN
        '
        Me.TXT_EN.EditValue = "0"
        Me.TXT_EN.Location = New System.Drawing.Point(0, 20)
        Me.TXT_EN.Name = "TXT_EN"
        Me.TXT_EN.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_EN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_EN.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_EN.Properties.Mask.EditMask = "n"
        Me.TXT_EN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_EN.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_EN.Properties.MaxLength = 15
        Me.TXT_EN.Size = New System.Drawing.Size(88, 20)
        Me.TXT_EN.TabIndex = 0
        '
        'GroupControl47
        '
        Me.GroupControl47.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl47.Appearance.Options.UseBackColor = True
        Me.GroupControl47.Controls.Add(Me.TXT_BOY)
        Me.GroupControl47.Location = New System.Drawing.Point(201, 23)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl47.TabIndex = 19
        Me.GroupControl47.Text = "Boy (cm)"
        '
        'TXT_BOY
        '
        Me.TXT_BOY.EditValue = "0"
        Me.TXT_BOY.Location = New System.Drawing.Point(0, 20)
        Me.TXT_BOY.Name = "TXT_BOY"
        Me.TXT_BOY.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_BOY.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_BOY.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_BOY.Properties.Mask.EditMask = "n"
        Me.TXT_BOY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_BOY.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_BOY.Properties.MaxLength = 15
        Me.TXT_BOY.Size = New System.Drawing.Size(88, 20)
        Me.TXT_BOY.TabIndex = 0
        '
        'GroupControl48
        '
        Me.GroupControl48.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl48.Appearance.Options.UseBackColor = True
        Me.GroupControl48.Controls.Add(Me.TXT_HACIM)
        Me.GroupControl48.Location = New System.Drawing.Point(483, 23)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl48.TabIndex = 20
        Me.GroupControl48.Text = "Hacim (m3) :"
        '
        'TXT_HACIM
        '
        Me.TXT_HACIM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_HACIM.ForeColor = System.Drawing.Color.Maroon
        Me.TXT_HACIM.Location = New System.Drawing.Point(2, 22)
        Me.TXT_HACIM.Name = "TXT_HACIM"
        Me.TXT_HACIM.Size = New System.Drawing.Size(83, 16)
        Me.TXT_HACIM.TabIndex = 1
        Me.TXT_HACIM.Text = "0"
        Me.TXT_HACIM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupControl49
        '
        Me.GroupControl49.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl49.Appearance.Options.UseBackColor = True
        Me.GroupControl49.Controls.Add(Me.TXT_ALAN)
        Me.GroupControl49.Location = New System.Drawing.Point(389, 23)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl49.TabIndex = 19
        Me.GroupControl49.Text = "Alan (desi) :"
        '
        'TXT_ALAN
        '
        Me.TXT_ALAN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_ALAN.ForeColor = System.Drawing.Color.Maroon
        Me.TXT_ALAN.Location = New System.Drawing.Point(2, 21)
        Me.TXT_ALAN.Name = "TXT_ALAN"
        Me.TXT_ALAN.Size = New System.Drawing.Size(83, 16)
        Me.TXT_ALAN.TabIndex = 0
        Me.TXT_ALAN.Text = "0"
        Me.TXT_ALAN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblBarkodHaneSayisi)
        Me.GroupBox6.Controls.Add(Me.BarkodStatus)
        Me.GroupBox6.Controls.Add(Me.BarkodResim)
        Me.GroupBox6.Controls.Add(Me.btnBarkodUret)
        Me.GroupBox6.Controls.Add(Me.GroupControl50)
        Me.GroupBox6.Controls.Add(Me.GroupControl51)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 189)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(581, 82)
        Me.GroupBox6.TabIndex = 100
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Barkod Tanımları"
        '
        'lblBarkodHaneSayisi
        '
        Me.lblBarkodHaneSayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBarkodHaneSayisi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBarkodHaneSayisi.Location = New System.Drawing.Point(104, 45)
        Me.lblBarkodHaneSayisi.Name = "lblBarkodHaneSayisi"
        Me.lblBarkodHaneSayisi.Size = New System.Drawing.Size(23, 16)
        Me.lblBarkodHaneSayisi.TabIndex = 5
        Me.lblBarkodHaneSayisi.Text = "0"
        Me.lblBarkodHaneSayisi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BarkodStatus
        '
        Me.BarkodStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BarkodStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarkodStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BarkodStatus.Location = New System.Drawing.Point(524, 23)
        Me.BarkodStatus.Name = "BarkodStatus"
        Me.BarkodStatus.Size = New System.Drawing.Size(47, 40)
        Me.BarkodStatus.TabIndex = 4
        Me.BarkodStatus.TabStop = False
        '
        'BarkodResim
        '
        Me.BarkodResim.AutoModule = True
        Me.BarkodResim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BarkodResim.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BarkodResim.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BarkodResim.Location = New System.Drawing.Point(400, 23)
        Me.BarkodResim.Module = 1.0R
        Me.BarkodResim.Name = "BarkodResim"
        Me.BarkodResim.Padding = New System.Windows.Forms.Padding(10, 2, 10, 0)
        Me.BarkodResim.Size = New System.Drawing.Size(121, 40)
        Me.BarkodResim.Symbology = EAN13Generator1
        Me.BarkodResim.TabIndex = 3
        '
        'btnBarkodUret
        '
        Me.btnBarkodUret.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnBarkodUret.ContextMenuStrip = Me.ContextMenuStrip1
        Me.btnBarkodUret.ImageOptions.Image = CType(resources.GetObject("btnBarkodUret.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBarkodUret.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBarkodUret.Location = New System.Drawing.Point(321, 23)
        Me.btnBarkodUret.Name = "btnBarkodUret"
        Me.btnBarkodUret.Size = New System.Drawing.Size(76, 40)
        Me.btnBarkodUret.TabIndex = 16
        Me.btnBarkodUret.Text = "Barkod Üret"
        '
        'GroupControl50
        '
        Me.GroupControl50.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl50.Appearance.Options.UseBackColor = True
        Me.GroupControl50.Controls.Add(Me.TXT_BARKODSTD)
        Me.GroupControl50.Location = New System.Drawing.Point(12, 23)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(89, 40)
        Me.GroupControl50.TabIndex = 14
        Me.GroupControl50.Text = "Barkod Std :"
        '
        'TXT_BARKODSTD
        '
        Me.TXT_BARKODSTD.EditValue = "Ean 13"
        Me.TXT_BARKODSTD.Location = New System.Drawing.Point(0, 20)
        Me.TXT_BARKODSTD.Name = "TXT_BARKODSTD"
        Me.TXT_BARKODSTD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_BARKODSTD.Properties.Appearance.Options.UseFont = True
        Me.TXT_BARKODSTD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_BARKODSTD.Properties.Items.AddRange(New Object() {"[Hiçbiri]", "Ean 8", "Ean 13", "UPC", "Code 39", "Code 128", "Gramaj", "Adetli"})
        Me.TXT_BARKODSTD.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TXT_BARKODSTD.Size = New System.Drawing.Size(89, 20)
        Me.TXT_BARKODSTD.TabIndex = 0
        '
        'GroupControl51
        '
        Me.GroupControl51.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl51.Appearance.Options.UseBackColor = True
        Me.GroupControl51.Controls.Add(Me.TXT_BARKOD)
        Me.GroupControl51.Location = New System.Drawing.Point(130, 23)
        Me.GroupControl51.Name = "GroupControl51"
        Me.GroupControl51.Size = New System.Drawing.Size(185, 40)
        Me.GroupControl51.TabIndex = 15
        Me.GroupControl51.Text = "Barkod :"
        '
        'TXT_BARKOD
        '
        Me.TXT_BARKOD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_BARKOD.Location = New System.Drawing.Point(0, 20)
        Me.TXT_BARKOD.Name = "TXT_BARKOD"
        Me.TXT_BARKOD.Size = New System.Drawing.Size(185, 20)
        Me.TXT_BARKOD.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupControl9)
        Me.GroupBox7.Controls.Add(Me.btnHesapla)
        Me.GroupBox7.Controls.Add(Me.GroupControl62)
        Me.GroupBox7.Controls.Add(Me.GroupControl57)
        Me.GroupBox7.Controls.Add(Me.GroupControl56)
        Me.GroupBox7.Controls.Add(Me.GroupControl61)
        Me.GroupBox7.Controls.Add(Me.GroupControl60)
        Me.GroupBox7.Controls.Add(Me.GroupControl24)
        Me.GroupBox7.Controls.Add(Me.GroupControl59)
        Me.GroupBox7.Controls.Add(Me.GroupControl52)
        Me.GroupBox7.Controls.Add(Me.GroupControl53)
        Me.GroupBox7.Controls.Add(Me.GroupControl54)
        Me.GroupBox7.Controls.Add(Me.GroupControl55)
        Me.GroupBox7.Controls.Add(Me.GroupControl58)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(581, 169)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Birim && Fiyat Tanımları"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.txtMaliyet)
        Me.GroupControl9.Location = New System.Drawing.Point(493, 68)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(78, 40)
        Me.GroupControl9.TabIndex = 14
        Me.GroupControl9.Text = "Maliyet :"
        '
        'txtMaliyet
        '
        Me.txtMaliyet.EditValue = "1,00"
        Me.txtMaliyet.Location = New System.Drawing.Point(0, 20)
        Me.txtMaliyet.Name = "txtMaliyet"
        Me.txtMaliyet.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMaliyet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMaliyet.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtMaliyet.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtMaliyet.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtMaliyet.Properties.Mask.EditMask = "f"
        Me.txtMaliyet.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMaliyet.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMaliyet.Size = New System.Drawing.Size(78, 20)
        Me.txtMaliyet.TabIndex = 0
        '
        'btnHesapla
        '
        Me.btnHesapla.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnHesapla.ImageOptions.Image = CType(resources.GetObject("btnHesapla.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHesapla.Location = New System.Drawing.Point(493, 114)
        Me.btnHesapla.Name = "btnHesapla"
        Me.btnHesapla.Size = New System.Drawing.Size(78, 40)
        Me.btnHesapla.TabIndex = 13
        Me.btnHesapla.Text = "Hesapla"
        '
        'GroupControl62
        '
        Me.GroupControl62.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl62.Appearance.Options.UseBackColor = True
        Me.GroupControl62.Controls.Add(Me.TXT_KARORANI3)
        Me.GroupControl62.Location = New System.Drawing.Point(332, 114)
        Me.GroupControl62.Name = "GroupControl62"
        Me.GroupControl62.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl62.TabIndex = 12
        Me.GroupControl62.Text = "3. Kar Oranı :"
        '
        'TXT_KARORANI3
        '
        Me.TXT_KARORANI3.EditValue = "0"
        Me.TXT_KARORANI3.Location = New System.Drawing.Point(0, 20)
        Me.TXT_KARORANI3.Name = "TXT_KARORANI3"
        Me.TXT_KARORANI3.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_KARORANI3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_KARORANI3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_KARORANI3.Properties.Mask.EditMask = "f"
        Me.TXT_KARORANI3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_KARORANI3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_KARORANI3.Size = New System.Drawing.Size(155, 20)
        Me.TXT_KARORANI3.TabIndex = 0
        '
        'GroupControl57
        '
        Me.GroupControl57.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl57.Appearance.Options.UseBackColor = True
        Me.GroupControl57.Controls.Add(Me.TXT_SATISFIYATI3PB)
        Me.GroupControl57.Controls.Add(Me.TXT_SATISFIYATI3)
        Me.GroupControl57.Location = New System.Drawing.Point(332, 68)
        Me.GroupControl57.Name = "GroupControl57"
        Me.GroupControl57.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl57.TabIndex = 9
        Me.GroupControl57.Text = "3. Satış Fiyatı :"
        '
        'TXT_SATISFIYATI3PB
        '
        Me.TXT_SATISFIYATI3PB.EditValue = "TL"
        Me.TXT_SATISFIYATI3PB.Location = New System.Drawing.Point(116, 20)
        Me.TXT_SATISFIYATI3PB.Name = "TXT_SATISFIYATI3PB"
        Me.TXT_SATISFIYATI3PB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_SATISFIYATI3PB.Properties.Appearance.Options.UseFont = True
        Me.TXT_SATISFIYATI3PB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_SATISFIYATI3PB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TXT_SATISFIYATI3PB.Size = New System.Drawing.Size(39, 20)
        Me.TXT_SATISFIYATI3PB.TabIndex = 1
        '
        'TXT_SATISFIYATI3
        '
        Me.TXT_SATISFIYATI3.EditValue = "0"
        Me.TXT_SATISFIYATI3.Location = New System.Drawing.Point(0, 20)
        Me.TXT_SATISFIYATI3.Name = "TXT_SATISFIYATI3"
        Me.TXT_SATISFIYATI3.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_SATISFIYATI3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_SATISFIYATI3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_SATISFIYATI3.Properties.Mask.EditMask = "n"
        Me.TXT_SATISFIYATI3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_SATISFIYATI3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_SATISFIYATI3.Properties.MaxLength = 15
        Me.TXT_SATISFIYATI3.Size = New System.Drawing.Size(117, 20)
        Me.TXT_SATISFIYATI3.TabIndex = 0
        '
        'GroupControl56
        '
        Me.GroupControl56.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl56.Appearance.Options.UseBackColor = True
        Me.GroupControl56.Controls.Add(Me.TXT_SATISFIYATI2PB)
        Me.GroupControl56.Controls.Add(Me.TXT_SATISFIYATI2)
        Me.GroupControl56.Location = New System.Drawing.Point(172, 68)
        Me.GroupControl56.Name = "GroupControl56"
        Me.GroupControl56.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl56.TabIndex = 8
        Me.GroupControl56.Text = "2. Satış Fiyatı :"
        '
        'TXT_SATISFIYATI2PB
        '
        Me.TXT_SATISFIYATI2PB.EditValue = "TL"
        Me.TXT_SATISFIYATI2PB.Location = New System.Drawing.Point(116, 20)
        Me.TXT_SATISFIYATI2PB.Name = "TXT_SATISFIYATI2PB"
        Me.TXT_SATISFIYATI2PB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_SATISFIYATI2PB.Properties.Appearance.Options.UseFont = True
        Me.TXT_SATISFIYATI2PB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_SATISFIYATI2PB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.TXT_SATISFIYATI2PB.Size = New System.Drawing.Size(39, 20)
        Me.TXT_SATISFIYATI2PB.TabIndex = 1
        '
        'TXT_SATISFIYATI2
        '
        Me.TXT_SATISFIYATI2.EditValue = "0"
        Me.TXT_SATISFIYATI2.Location = New System.Drawing.Point(0, 20)
        Me.TXT_SATISFIYATI2.Name = "TXT_SATISFIYATI2"
        Me.TXT_SATISFIYATI2.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_SATISFIYATI2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_SATISFIYATI2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_SATISFIYATI2.Properties.Mask.EditMask = "n"
        Me.TXT_SATISFIYATI2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_SATISFIYATI2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_SATISFIYATI2.Properties.MaxLength = 15
        Me.TXT_SATISFIYATI2.Size = New System.Drawing.Size(117, 20)
        Me.TXT_SATISFIYATI2.TabIndex = 0
        '
        'GroupControl61
        '
        Me.GroupControl61.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl61.Appearance.Options.UseBackColor = True
        Me.GroupControl61.Controls.Add(Me.TXT_KARORANI2)
        Me.GroupControl61.Location = New System.Drawing.Point(172, 114)
        Me.GroupControl61.Name = "GroupControl61"
        Me.GroupControl61.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl61.TabIndex = 11
        Me.GroupControl61.Text = "2. Kar Oranı :"
        '
        'TXT_KARORANI2
        '
        Me.TXT_KARORANI2.EditValue = "0"
        Me.TXT_KARORANI2.Location = New System.Drawing.Point(0, 20)
        Me.TXT_KARORANI2.Name = "TXT_KARORANI2"
        Me.TXT_KARORANI2.Properties.Appearance.Options.UseTextOptions = True
    End Sub

End Class
