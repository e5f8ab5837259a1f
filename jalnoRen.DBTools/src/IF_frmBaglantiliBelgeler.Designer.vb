<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBaglantiliBelgeler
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmBaglantiliBelgeler))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BaglantiliBelgelerGD = New DevExpress.XtraGrid.GridControl()
        Me.BaglantiliBelgelerGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BaglantiliBelgelerGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaglantiliBelgelerGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.BaglantiliBelgelerGD)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(816, 403)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Bağlantılı Belge(ler)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 415)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(816, 49)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(3, 13)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(84, 31)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "&Kapat"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(732, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(81, 31)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "&Düzenle"
        '
        'BaglantiliBelgelerGD
        '
        Me.BaglantiliBelgelerGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.BaglantiliBelgelerGD.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BaglantiliBelgelerGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BaglantiliBelgelerGD.Location = New System.Drawing.Point(2, 20)
        Me.BaglantiliBelgelerGD.MainView = Me.BaglantiliBelgelerGW
        Me.BaglantiliBelgelerGD.Name = "BaglantiliBelgelerGD"
        Me.BaglantiliBelgelerGD.Size = New System.Drawing.Size(812, 381)
        Me.BaglantiliBelgelerGD.TabIndex = 3
        Me.BaglantiliBelgelerGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BaglantiliBelgelerGW})
        '
        'BaglantiliBelgelerGW
        '
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.Empty.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.BaglantiliBelgelerGW.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.BaglantiliBelgelerGW.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.BaglantiliBelgelerGW.Appearance.EvenRow.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.EvenRow.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.BaglantiliBelgelerGW.Appearance.FilterPanel.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.FilterPanel.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FixedLine.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.BaglantiliBelgelerGW.Appearance.FocusedCell.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.FocusedCell.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Maroon
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.Options.UseFont = True
        Me.BaglantiliBelgelerGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Maroon
        Me.BaglantiliBelgelerGW.Appearance.FooterPanel.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.FooterPanel.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.BaglantiliBelgelerGW.Appearance.GroupButton.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupButton.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupButton.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.BaglantiliBelgelerGW.Appearance.GroupFooter.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupFooter.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BaglantiliBelgelerGW.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.GroupPanel.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupPanel.Options.UseFont = True
        Me.BaglantiliBelgelerGW.Appearance.GroupPanel.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.BaglantiliBelgelerGW.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.GroupRow.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.GroupRow.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BaglantiliBelgelerGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BaglantiliBelgelerGW.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.BaglantiliBelgelerGW.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.HorzLine.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.BaglantiliBelgelerGW.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.BaglantiliBelgelerGW.Appearance.OddRow.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.OddRow.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.Preview.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.Preview.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.BaglantiliBelgelerGW.Appearance.Row.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.Row.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.RowSeparator.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.BaglantiliBelgelerGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.BaglantiliBelgelerGW.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.BaglantiliBelgelerGW.Appearance.VertLine.Options.UseBackColor = True
        Me.BaglantiliBelgelerGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BaglantiliBelgelerGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.BaglantiliBelgelerGW.GridControl = Me.BaglantiliBelgelerGD
        Me.BaglantiliBelgelerGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.BaglantiliBelgelerGW.Name = "BaglantiliBelgelerGW"
        Me.BaglantiliBelgelerGW.OptionsBehavior.Editable = False
        Me.BaglantiliBelgelerGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.BaglantiliBelgelerGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.Cancel
        Me.BaglantiliBelgelerGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.BaglantiliBelgelerGW.OptionsFilter.AllowFilterEditor = False
        Me.BaglantiliBelgelerGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.BaglantiliBelgelerGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.BaglantiliBelgelerGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.BaglantiliBelgelerGW.OptionsFind.AlwaysVisible = True
        Me.BaglantiliBelgelerGW.OptionsFind.ClearFindOnClose = False
        Me.BaglantiliBelgelerGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.BaglantiliBelgelerGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.BaglantiliBelgelerGW.OptionsFind.SearchInPreview = True
        Me.BaglantiliBelgelerGW.OptionsFind.ShowClearButton = False
        Me.BaglantiliBelgelerGW.OptionsFind.ShowCloseButton = False
        Me.BaglantiliBelgelerGW.OptionsFind.ShowFindButton = False
        Me.BaglantiliBelgelerGW.OptionsHint.ShowFooterHints = False
        Me.BaglantiliBelgelerGW.OptionsLayout.Columns.AddNewColumns = False
        Me.BaglantiliBelgelerGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.BaglantiliBelgelerGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.BaglantiliBelgelerGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.BaglantiliBelgelerGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.BaglantiliBelgelerGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.BaglantiliBelgelerGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.BaglantiliBelgelerGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.BaglantiliBelgelerGW.OptionsMenu.ShowSplitItem = False
        Me.BaglantiliBelgelerGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.BaglantiliBelgelerGW.OptionsPrint.PrintFooter = False
        Me.BaglantiliBelgelerGW.OptionsPrint.PrintGroupFooter = False
        Me.BaglantiliBelgelerGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BaglantiliBelgelerGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.BaglantiliBelgelerGW.OptionsView.EnableAppearanceEvenRow = True
        Me.BaglantiliBelgelerGW.OptionsView.EnableAppearanceOddRow = True
        Me.BaglantiliBelgelerGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.BaglantiliBelgelerGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BaglantiliBelgelerGW.OptionsView.ShowFooter = True
        Me.BaglantiliBelgelerGW.OptionsView.ShowGroupPanel = False
        Me.BaglantiliBelgelerGW.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.BaglantiliBelgelerGW.OptionsView.ShowIndicator = False
        Me.BaglantiliBelgelerGW.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.BaglantiliBelgelerGW.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Indicator
        Me.BaglantiliBelgelerGW.PaintStyleName = "Web"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DüzenleToolStripMenuItem, Me.ToolStripSeparator1, Me.GörünümüDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 76)
        '
        'DüzenleToolStripMenuItem
        '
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
        'IF_frmBaglantiliBelgeler
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(840, 476)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "IF_frmBaglantiliBelgeler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bağlantılı Belge(ler)"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.BaglantiliBelgelerGD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaglantiliBelgelerGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BaglantiliBelgelerGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents BaglantiliBelgelerGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
