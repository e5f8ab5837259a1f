<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmCariKartAra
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmCariKartAra))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDuzenle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKapat = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTamam = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CARIKARTARAGD = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CARIKARTARAGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BELGETIPI = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CARIKARTARAGD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CARIKARTARAGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Me.btnDuzenle)
        Me.GroupBox1.Controls.Add(Me.btnKapat)
        Me.GroupBox1.Controls.Add(Me.btnTamam)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 388)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(661, 54)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(185, 11)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(96, 39)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "&Yeni [Ins]"
        '
        'btnDuzenle
        '
        Me.btnDuzenle.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDuzenle.ImageOptions.Image = CType(resources.GetObject("btnDuzenle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDuzenle.Location = New System.Drawing.Point(87, 11)
        Me.btnDuzenle.Name = "btnDuzenle"
        Me.btnDuzenle.Size = New System.Drawing.Size(96, 39)
        Me.btnDuzenle.TabIndex = 2
        Me.btnDuzenle.Text = "&Düzenle [F4]"
        '
        'btnKapat
        '
        Me.btnKapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.Location = New System.Drawing.Point(3, 11)
        Me.btnKapat.Name = "btnKapat"
        Me.btnKapat.Size = New System.Drawing.Size(82, 39)
        Me.btnKapat.TabIndex = 1
        Me.btnKapat.Text = "&Kapat"
        '
        'btnTamam
        '
        Me.btnTamam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTamam.ImageOptions.Image = CType(resources.GetObject("btnTamam.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTamam.Location = New System.Drawing.Point(576, 11)
        Me.btnTamam.Name = "btnTamam"
        Me.btnTamam.Size = New System.Drawing.Size(82, 39)
        Me.btnTamam.TabIndex = 0
        Me.btnTamam.Text = "&Tamam"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.CARIKARTARAGD)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl1.Location = New System.Drawing.Point(12, 33)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(661, 354)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Cari Kart Listesi"
        '
        'CARIKARTARAGD
        '
        Me.CARIKARTARAGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.CARIKARTARAGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.CARIKARTARAGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CARIKARTARAGD.Location = New System.Drawing.Point(2, 21)
        Me.CARIKARTARAGD.MainView = Me.CARIKARTARAGW
        Me.CARIKARTARAGD.Name = "CARIKARTARAGD"
        Me.CARIKARTARAGD.Size = New System.Drawing.Size(657, 331)
        Me.CARIKARTARAGD.TabIndex = 2
        Me.CARIKARTARAGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CARIKARTARAGW})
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
        Me.DüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[F4]"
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
        'CARIKARTARAGW
        '
        Me.CARIKARTARAGW.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.CARIKARTARAGW.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.CARIKARTARAGW.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.Empty.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.CARIKARTARAGW.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.CARIKARTARAGW.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.CARIKARTARAGW.Appearance.EvenRow.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.EvenRow.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.CARIKARTARAGW.Appearance.FilterPanel.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.FilterPanel.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FixedLine.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.CARIKARTARAGW.Appearance.FocusedCell.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.FocusedCell.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CARIKARTARAGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.CARIKARTARAGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.CARIKARTARAGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CARIKARTARAGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Maroon
        Me.CARIKARTARAGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.FocusedRow.Options.UseFont = True
        Me.CARIKARTARAGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Maroon
        Me.CARIKARTARAGW.Appearance.FooterPanel.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.FooterPanel.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.CARIKARTARAGW.Appearance.GroupButton.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.GroupButton.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.GroupButton.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.CARIKARTARAGW.Appearance.GroupFooter.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.GroupFooter.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CARIKARTARAGW.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.GroupPanel.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.GroupPanel.Options.UseFont = True
        Me.CARIKARTARAGW.Appearance.GroupPanel.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.CARIKARTARAGW.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.GroupRow.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.GroupRow.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CARIKARTARAGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.CARIKARTARAGW.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.CARIKARTARAGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.CARIKARTARAGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.CARIKARTARAGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CARIKARTARAGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CARIKARTARAGW.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.CARIKARTARAGW.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.HorzLine.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.CARIKARTARAGW.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.CARIKARTARAGW.Appearance.OddRow.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.OddRow.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.Preview.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.Preview.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.CARIKARTARAGW.Appearance.Row.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.Row.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.RowSeparator.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.CARIKARTARAGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.CARIKARTARAGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.CARIKARTARAGW.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CARIKARTARAGW.Appearance.VertLine.Options.UseBackColor = True
        Me.CARIKARTARAGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CARIKARTARAGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.CARIKARTARAGW.GridControl = Me.CARIKARTARAGD
        Me.CARIKARTARAGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.CARIKARTARAGW.Name = "CARIKARTARAGW"
        Me.CARIKARTARAGW.OptionsBehavior.Editable = False
        Me.CARIKARTARAGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.CARIKARTARAGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.Save
        Me.CARIKARTARAGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.CARIKARTARAGW.OptionsFilter.AllowFilterEditor = False
        Me.CARIKARTARAGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.CARIKARTARAGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.CARIKARTARAGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.CARIKARTARAGW.OptionsFind.AlwaysVisible = True
        Me.CARIKARTARAGW.OptionsFind.ClearFindOnClose = False
        Me.CARIKARTARAGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.CARIKARTARAGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.CARIKARTARAGW.OptionsFind.SearchInPreview = True
        Me.CARIKARTARAGW.OptionsFind.ShowClearButton = False
        Me.CARIKARTARAGW.OptionsFind.ShowCloseButton = False
        Me.CARIKARTARAGW.OptionsFind.ShowFindButton = False
        Me.CARIKARTARAGW.OptionsHint.ShowFooterHints = False
        Me.CARIKARTARAGW.OptionsLayout.Columns.AddNewColumns = False
        Me.CARIKARTARAGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.CARIKARTARAGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.CARIKARTARAGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.CARIKARTARAGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.CARIKARTARAGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.CARIKARTARAGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.CARIKARTARAGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.CARIKARTARAGW.OptionsMenu.ShowSplitItem = False
        Me.CARIKARTARAGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.CARIKARTARAGW.OptionsPrint.PrintFooter = False
        Me.CARIKARTARAGW.OptionsPrint.PrintGroupFooter = False
        Me.CARIKARTARAGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.CARIKARTARAGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.CARIKARTARAGW.OptionsView.EnableAppearanceEvenRow = True
        Me.CARIKARTARAGW.OptionsView.EnableAppearanceOddRow = True
        Me.CARIKARTARAGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.CARIKARTARAGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.CARIKARTARAGW.OptionsView.ShowFooter = True
        Me.CARIKARTARAGW.OptionsView.ShowGroupPanel = False
        Me.CARIKARTARAGW.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.CARIKARTARAGW.OptionsView.ShowIndicator = False
        Me.CARIKARTARAGW.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.CARIKARTARAGW.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Panel
        Me.CARIKARTARAGW.PaintStyleName = "Web"
        '
        'BELGETIPI
        '
        Me.BELGETIPI.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BELGETIPI.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.BELGETIPI.Appearance.Options.UseFont = True
        Me.BELGETIPI.Appearance.Options.UseForeColor = True
        Me.BELGETIPI.Location = New System.Drawing.Point(73, 12)
        Me.BELGETIPI.Name = "BELGETIPI"
        Me.BELGETIPI.Size = New System.Drawing.Size(57, 13)
        Me.BELGETIPI.TabIndex = 2
        Me.BELGETIPI.Text = "BELGETIPI"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Belge Tipi :"
        '
        'IF_frmCariKartAra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKapat
        Me.ClientSize = New System.Drawing.Size(685, 454)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.BELGETIPI)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "IF_frmCariKartAra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Kart Seç"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.CARIKARTARAGD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CARIKARTARAGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnKapat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTamam As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDuzenle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CARIKARTARAGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents CARIKARTARAGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BELGETIPI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
