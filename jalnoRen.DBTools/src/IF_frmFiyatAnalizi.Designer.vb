<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmFiyatAnalizi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmFiyatAnalizi))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.FIYATANALIZGD = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.FiyatıKullanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FIYATANALIZGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHareketTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chckCariHareketleri = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnIPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTAMAM = New DevExpress.XtraEditors.SimpleButton()
        Me.STOKIND = New System.Windows.Forms.Label()
        Me.CARIIND = New System.Windows.Forms.Label()
        Me.MALINCINSI = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.GroupControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl1.SuspendLayout
        CType(Me.FIYATANALIZGD,System.ComponentModel.ISupportInitialize).BeginInit
        Me.ContextMenuStrip1.SuspendLayout
        CType(Me.FIYATANALIZGW,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox1.SuspendLayout
        CType(Me.txtHareketTipi.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox2.SuspendLayout
        Me.SuspendLayout
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.FIYATANALIZGD)
        Me.GroupControl1.Controls.Add(Me.GroupBox1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 39)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(752, 419)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Stok Fiyat Analizi"
        '
        'FIYATANALIZGD
        '
        Me.FIYATANALIZGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.FIYATANALIZGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FIYATANALIZGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FIYATANALIZGD.Location = New System.Drawing.Point(2, 58)
        Me.FIYATANALIZGD.MainView = Me.FIYATANALIZGW
        Me.FIYATANALIZGD.Name = "FIYATANALIZGD"
        Me.FIYATANALIZGD.Size = New System.Drawing.Size(748, 359)
        Me.FIYATANALIZGD.TabIndex = 4
        Me.FIYATANALIZGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.FIYATANALIZGW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiyatıKullanToolStripMenuItem, Me.ToolStripSeparator1, Me.GörünümüDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(215, 76)
        '
        'FiyatıKullanToolStripMenuItem
        '
        Me.FiyatıKullanToolStripMenuItem.Name = "FiyatıKullanToolStripMenuItem"
        Me.FiyatıKullanToolStripMenuItem.ShortcutKeyDisplayString = "[Enter]"
        Me.FiyatıKullanToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.FiyatıKullanToolStripMenuItem.Text = "Seçili Fiyatı Uygula"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(211, 6)
        '
        'GörünümüDüzenleToolStripMenuItem
        '
        Me.GörünümüDüzenleToolStripMenuItem.Name = "GörünümüDüzenleToolStripMenuItem"
        Me.GörünümüDüzenleToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.GörünümüDüzenleToolStripMenuItem.Text = "Görünümü Düzenle"
        '
        'GörünümüKaydetToolStripMenuItem
        '
        Me.GörünümüKaydetToolStripMenuItem.Name = "GörünümüKaydetToolStripMenuItem"
        Me.GörünümüKaydetToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.GörünümüKaydetToolStripMenuItem.Text = "Görünümü Kaydet"
        '
        'FIYATANALIZGW
        '
        Me.FIYATANALIZGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.FIYATANALIZGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.FIYATANALIZGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.FIYATANALIZGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FIYATANALIZGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.FIYATANALIZGW.Appearance.FocusedRow.Options.UseBackColor = true
        Me.FIYATANALIZGW.Appearance.FocusedRow.Options.UseBorderColor = true
        Me.FIYATANALIZGW.Appearance.FocusedRow.Options.UseFont = true
        Me.FIYATANALIZGW.Appearance.FocusedRow.Options.UseForeColor = true
        Me.FIYATANALIZGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FIYATANALIZGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.FIYATANALIZGW.Appearance.HeaderPanel.Options.UseFont = true
        Me.FIYATANALIZGW.Appearance.HeaderPanel.Options.UseForeColor = true
        Me.FIYATANALIZGW.Appearance.HeaderPanel.Options.UseTextOptions = true
        Me.FIYATANALIZGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FIYATANALIZGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.FIYATANALIZGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.FIYATANALIZGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.FIYATANALIZGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.FIYATANALIZGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.FIYATANALIZGW.Appearance.Row.Options.UseBackColor = true
        Me.FIYATANALIZGW.Appearance.Row.Options.UseBorderColor = true
        Me.FIYATANALIZGW.Appearance.Row.Options.UseForeColor = true
        Me.FIYATANALIZGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.FIYATANALIZGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.FIYATANALIZGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.FIYATANALIZGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FIYATANALIZGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.FIYATANALIZGW.Appearance.SelectedRow.Options.UseBackColor = true
        Me.FIYATANALIZGW.Appearance.SelectedRow.Options.UseBorderColor = true
        Me.FIYATANALIZGW.Appearance.SelectedRow.Options.UseFont = true
        Me.FIYATANALIZGW.Appearance.SelectedRow.Options.UseForeColor = true
        Me.FIYATANALIZGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FIYATANALIZGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.FIYATANALIZGW.GridControl = Me.FIYATANALIZGD
        Me.FIYATANALIZGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.FIYATANALIZGW.Name = "FIYATANALIZGW"
        Me.FIYATANALIZGW.OptionsBehavior.Editable = false
        Me.FIYATANALIZGW.OptionsCustomization.CustomizationFormSearchBoxVisible = true
        Me.FIYATANALIZGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.[Nothing]
        Me.FIYATANALIZGW.OptionsFilter.AllowColumnMRUFilterList = false
        Me.FIYATANALIZGW.OptionsFilter.AllowFilterEditor = false
        Me.FIYATANALIZGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = false
        Me.FIYATANALIZGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = false
        Me.FIYATANALIZGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = false
        Me.FIYATANALIZGW.OptionsFind.ClearFindOnClose = false
        Me.FIYATANALIZGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.FIYATANALIZGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.FIYATANALIZGW.OptionsFind.SearchInPreview = true
        Me.FIYATANALIZGW.OptionsFind.ShowClearButton = false
        Me.FIYATANALIZGW.OptionsFind.ShowCloseButton = false
        Me.FIYATANALIZGW.OptionsFind.ShowFindButton = false
        Me.FIYATANALIZGW.OptionsHint.ShowFooterHints = false
        Me.FIYATANALIZGW.OptionsLayout.Columns.AddNewColumns = false
        Me.FIYATANALIZGW.OptionsLayout.Columns.RemoveOldColumns = false
        Me.FIYATANALIZGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FIYATANALIZGW.OptionsMenu.EnableGroupPanelMenu = false
        Me.FIYATANALIZGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.FIYATANALIZGW.OptionsMenu.ShowAutoFilterRowItem = false
        Me.FIYATANALIZGW.OptionsMenu.ShowDateTimeGroupIntervalItems = false
        Me.FIYATANALIZGW.OptionsMenu.ShowGroupSortSummaryItems = false
        Me.FIYATANALIZGW.OptionsMenu.ShowSplitItem = false
        Me.FIYATANALIZGW.OptionsNavigation.AutoMoveRowFocus = false
        Me.FIYATANALIZGW.OptionsPrint.PrintFooter = false
        Me.FIYATANALIZGW.OptionsPrint.PrintGroupFooter = false
        Me.FIYATANALIZGW.OptionsSelection.EnableAppearanceFocusedCell = false
        Me.FIYATANALIZGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.FIYATANALIZGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.FIYATANALIZGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.FIYATANALIZGW.OptionsView.ShowFooter = true
        Me.FIYATANALIZGW.OptionsView.ShowGroupPanel = false
        Me.FIYATANALIZGW.OptionsView.ShowIndicator = false
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txtHareketTipi)
        Me.GroupBox1.Controls.Add(Me.chckCariHareketleri)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(2, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(748, 37)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = false
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseForeColor = true
        Me.LabelControl1.Location = New System.Drawing.Point(529, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Hareket Tipi :"
        '
        'txtHareketTipi
        '
        Me.txtHareketTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtHareketTipi.EditValue = "Tümü"
        Me.txtHareketTipi.Location = New System.Drawing.Point(599, 12)
        Me.txtHareketTipi.Name = "txtHareketTipi"
        Me.txtHareketTipi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtHareketTipi.Properties.Appearance.Options.UseFont = true
        Me.txtHareketTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHareketTipi.Properties.Items.AddRange(New Object() {"Tümü", "Giriş", "Çıkış"})
        Me.txtHareketTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtHareketTipi.Size = New System.Drawing.Size(128, 20)
        Me.txtHareketTipi.TabIndex = 1
        '
        'chckCariHareketleri
        '
        Me.chckCariHareketleri.AutoSize = true
        Me.chckCariHareketleri.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.chckCariHareketleri.FlatAppearance.BorderSize = 2
        Me.chckCariHareketleri.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chckCariHareketleri.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.chckCariHareketleri.Location = New System.Drawing.Point(6, 13)
        Me.chckCariHareketleri.Name = "chckCariHareketleri"
        Me.chckCariHareketleri.Size = New System.Drawing.Size(212, 17)
        Me.chckCariHareketleri.TabIndex = 0
        Me.chckCariHareketleri.Text = "Seçili Cari İçin Hareketleri Göster"
        Me.chckCariHareketleri.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnIPTAL)
        Me.GroupBox2.Controls.Add(Me.btnTAMAM)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 455)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(752, 54)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = false
        '
        'btnIPTAL
        '
        Me.btnIPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnIPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIPTAL.ImageOptions.Image = CType(resources.GetObject("btnIPTAL.ImageOptions.Image"),System.Drawing.Image)
        Me.btnIPTAL.Location = New System.Drawing.Point(4, 11)
        Me.btnIPTAL.Name = "btnIPTAL"
        Me.btnIPTAL.Size = New System.Drawing.Size(97, 38)
        Me.btnIPTAL.TabIndex = 1
        Me.btnIPTAL.Text = "İptal"
        '
        'btnTAMAM
        '
        Me.btnTAMAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnTAMAM.ImageOptions.Image = CType(resources.GetObject("btnTAMAM.ImageOptions.Image"),System.Drawing.Image)
        Me.btnTAMAM.Location = New System.Drawing.Point(651, 11)
        Me.btnTAMAM.Name = "btnTAMAM"
        Me.btnTAMAM.Size = New System.Drawing.Size(97, 38)
        Me.btnTAMAM.TabIndex = 0
        Me.btnTAMAM.Text = "Tamam"
        '
        'STOKIND
        '
        Me.STOKIND.AutoSize = true
        Me.STOKIND.Location = New System.Drawing.Point(652, 3)
        Me.STOKIND.Name = "STOKIND"
        Me.STOKIND.Size = New System.Drawing.Size(51, 13)
        Me.STOKIND.TabIndex = 4
        Me.STOKIND.Text = "STOKIND"
        Me.STOKIND.Visible = false
        '
        'CARIIND
        '
        Me.CARIIND.AutoSize = true
        Me.CARIIND.Location = New System.Drawing.Point(593, 3)
        Me.CARIIND.Name = "CARIIND"
        Me.CARIIND.Size = New System.Drawing.Size(50, 13)
        Me.CARIIND.TabIndex = 5
        Me.CARIIND.Text = "CARIIND"
        Me.CARIIND.Visible = false
        '
        'MALINCINSI
        '
        Me.MALINCINSI.AutoSize = true
        Me.MALINCINSI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MALINCINSI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MALINCINSI.Location = New System.Drawing.Point(95, 12)
        Me.MALINCINSI.Name = "MALINCINSI"
        Me.MALINCINSI.Size = New System.Drawing.Size(74, 13)
        Me.MALINCINSI.TabIndex = 6
        Me.MALINCINSI.Text = "MALINCINSI"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(17, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Malın Cinsi :"
        '
        'IF_frmFiyatAnalizi
        '
        Me.AcceptButton = Me.btnTAMAM
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIPTAL
        Me.ClientSize = New System.Drawing.Size(776, 521)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MALINCINSI)
        Me.Controls.Add(Me.CARIIND)
        Me.Controls.Add(Me.STOKIND)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "IF_frmFiyatAnalizi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fiyat Analizi"
        CType(Me.GroupControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl1.ResumeLayout(false)
        CType(Me.FIYATANALIZGD,System.ComponentModel.ISupportInitialize).EndInit
        Me.ContextMenuStrip1.ResumeLayout(false)
        CType(Me.FIYATANALIZGW,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        CType(Me.txtHareketTipi.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnIPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTAMAM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chckCariHareketleri As System.Windows.Forms.CheckBox
    Friend WithEvents FIYATANALIZGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents FIYATANALIZGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtHareketTipi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FiyatıKullanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents STOKIND As System.Windows.Forms.Label
    Friend WithEvents CARIIND As System.Windows.Forms.Label
    Friend WithEvents MALINCINSI As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
