Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmFaturaStokAra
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmFaturaStokAra))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BTNSAVEVIEW = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNNOFILTER = New DevExpress.XtraEditors.SimpleButton()
        Me.STOKARAGRIDCONTROL = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniStokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GörünümüDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STOKARAGRIDVIEW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNDUZENLE = New DevExpress.XtraEditors.SimpleButton()
        Me.BTNYENISTOK = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_VAZGEC = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_TAMAM = New DevExpress.XtraEditors.SimpleButton()
        Me.ARAMASONUCU = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.YENISTOKKARTIMI = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BELGETIPI = New DevExpress.XtraEditors.LabelControl()
        Me.BELGEIND = New System.Windows.Forms.Label()
        Me.ISLEMTIPI = New System.Windows.Forms.Label()
        Me.CARIISK1 = New System.Windows.Forms.Label()
        Me.CARIISK2 = New System.Windows.Forms.Label()
        Me.CARIISK3 = New System.Windows.Forms.Label()
        Me.CARIIND = New System.Windows.Forms.Label()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.STOKARAGRIDCONTROL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.STOKARAGRIDVIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.BTNSAVEVIEW)
        Me.GroupControl1.Controls.Add(Me.BTNNOFILTER)
        Me.GroupControl1.Controls.Add(Me.STOKARAGRIDCONTROL)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 31)
        Me.GroupControl1.LookAndFeel.SkinName = "Foggy"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(876, 490)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Stok Kartı Ara"
        '
        'BTNSAVEVIEW
        '
        Me.BTNSAVEVIEW.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNSAVEVIEW.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BTNSAVEVIEW.ImageOptions.Image = CType(resources.GetObject("BTNSAVEVIEW.ImageOptions.Image"), System.Drawing.Image)
        Me.BTNSAVEVIEW.Location = New System.Drawing.Point(703, 2)
        Me.BTNSAVEVIEW.Name = "BTNSAVEVIEW"
        Me.BTNSAVEVIEW.Size = New System.Drawing.Size(26, 18)
        Me.BTNSAVEVIEW.TabIndex = 3
        Me.BTNSAVEVIEW.Visible = False
        '
        'BTNNOFILTER
        '
        Me.BTNNOFILTER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNNOFILTER.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BTNNOFILTER.ImageOptions.Image = CType(resources.GetObject("BTNNOFILTER.ImageOptions.Image"), System.Drawing.Image)
        Me.BTNNOFILTER.Location = New System.Drawing.Point(767, 2)
        Me.BTNNOFILTER.Name = "BTNNOFILTER"
        Me.BTNNOFILTER.Size = New System.Drawing.Size(107, 18)
        Me.BTNNOFILTER.TabIndex = 2
        Me.BTNNOFILTER.Text = "Filtreyi Temizle"
        '
        'STOKARAGRIDCONTROL
        '
        Me.STOKARAGRIDCONTROL.ContextMenuStrip = Me.ContextMenuStrip1
        Me.STOKARAGRIDCONTROL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.STOKARAGRIDCONTROL.Location = New System.Drawing.Point(2, 20)
        Me.STOKARAGRIDCONTROL.MainView = Me.STOKARAGRIDVIEW
        Me.STOKARAGRIDCONTROL.Name = "STOKARAGRIDCONTROL"
        Me.STOKARAGRIDCONTROL.Size = New System.Drawing.Size(872, 468)
        Me.STOKARAGRIDCONTROL.TabIndex = 1
        Me.STOKARAGRIDCONTROL.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.STOKARAGRIDVIEW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniStokToolStripMenuItem, Me.DüzenleToolStripMenuItem, Me.ToolStripSeparator1, Me.GörünümüDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(178, 98)
        '
        'YeniStokToolStripMenuItem
        '
        Me.YeniStokToolStripMenuItem.Name = "YeniStokToolStripMenuItem"
        Me.YeniStokToolStripMenuItem.ShortcutKeyDisplayString = "[Ins]"
        Me.YeniStokToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.YeniStokToolStripMenuItem.Text = "Yeni Stok"
        '
        'DüzenleToolStripMenuItem
        '
        Me.DüzenleToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DüzenleToolStripMenuItem.Name = "DüzenleToolStripMenuItem"
        Me.DüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[F4]"
        Me.DüzenleToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DüzenleToolStripMenuItem.Text = "Stok Düzenle"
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
        'STOKARAGRIDVIEW
        '
        Me.STOKARAGRIDVIEW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.STOKARAGRIDVIEW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.STOKARAGRIDVIEW.Appearance.HeaderPanel.Options.UseFont = True
        Me.STOKARAGRIDVIEW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.STOKARAGRIDVIEW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.STOKARAGRIDVIEW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.STOKARAGRIDVIEW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.STOKARAGRIDVIEW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.STOKARAGRIDVIEW.GridControl = Me.STOKARAGRIDCONTROL
        Me.STOKARAGRIDVIEW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.STOKARAGRIDVIEW.Name = "STOKARAGRIDVIEW"
        Me.STOKARAGRIDVIEW.OptionsBehavior.Editable = False
        Me.STOKARAGRIDVIEW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.[Nothing]
        Me.STOKARAGRIDVIEW.OptionsFind.AlwaysVisible = True
        Me.STOKARAGRIDVIEW.OptionsFind.ClearFindOnClose = False
        Me.STOKARAGRIDVIEW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.STOKARAGRIDVIEW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.STOKARAGRIDVIEW.OptionsFind.SearchInPreview = True
        Me.STOKARAGRIDVIEW.OptionsFind.ShowClearButton = False
        Me.STOKARAGRIDVIEW.OptionsFind.ShowCloseButton = False
        Me.STOKARAGRIDVIEW.OptionsFind.ShowFindButton = False
        Me.STOKARAGRIDVIEW.OptionsHint.ShowFooterHints = False
        Me.STOKARAGRIDVIEW.OptionsLayout.Columns.AddNewColumns = False
        Me.STOKARAGRIDVIEW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.STOKARAGRIDVIEW.OptionsMenu.EnableFooterMenu = False
        Me.STOKARAGRIDVIEW.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.STOKARAGRIDVIEW.OptionsNavigation.AutoMoveRowFocus = False
        Me.STOKARAGRIDVIEW.OptionsPrint.PrintFooter = False
        Me.STOKARAGRIDVIEW.OptionsPrint.PrintGroupFooter = False
        Me.STOKARAGRIDVIEW.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.STOKARAGRIDVIEW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.STOKARAGRIDVIEW.OptionsSelection.MultiSelect = True
        Me.STOKARAGRIDVIEW.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.STOKARAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.STOKARAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.STOKARAGRIDVIEW.OptionsView.EnableAppearanceEvenRow = True
        Me.STOKARAGRIDVIEW.OptionsView.EnableAppearanceOddRow = True
        Me.STOKARAGRIDVIEW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.STOKARAGRIDVIEW.OptionsView.ShowAutoFilterRow = True
        Me.STOKARAGRIDVIEW.OptionsView.ShowGroupPanel = False
        Me.STOKARAGRIDVIEW.OptionsView.ShowIndicator = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Controls.Add(Me.BTNDUZENLE)
        Me.GroupControl2.Controls.Add(Me.BTNYENISTOK)
        Me.GroupControl2.Controls.Add(Me.BTN_VAZGEC)
        Me.GroupControl2.Controls.Add(Me.BTN_TAMAM)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 527)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(876, 42)
        Me.GroupControl2.TabIndex = 43
        Me.GroupControl2.Text = "GroupControl2"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(467, 5)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(128, 32)
        Me.SimpleButton1.TabIndex = 47
        Me.SimpleButton1.Text = "Depo Envanter [F8]"
        '
        'BTNDUZENLE
        '
        Me.BTNDUZENLE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTNDUZENLE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BTNDUZENLE.Appearance.Options.UseFont = True
        Me.BTNDUZENLE.ImageOptions.Image = CType(resources.GetObject("BTNDUZENLE.ImageOptions.Image"), System.Drawing.Image)
        Me.BTNDUZENLE.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BTNDUZENLE.Location = New System.Drawing.Point(110, 5)
        Me.BTNDUZENLE.Name = "BTNDUZENLE"
        Me.BTNDUZENLE.Size = New System.Drawing.Size(113, 32)
        Me.BTNDUZENLE.TabIndex = 46
        Me.BTNDUZENLE.Text = "Stok Düzenle [F4]"
        '
        'BTNYENISTOK
        '
        Me.BTNYENISTOK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTNYENISTOK.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BTNYENISTOK.Appearance.Options.UseFont = True
        Me.BTNYENISTOK.ImageOptions.Image = CType(resources.GetObject("BTNYENISTOK.ImageOptions.Image"), System.Drawing.Image)
        Me.BTNYENISTOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BTNYENISTOK.Location = New System.Drawing.Point(226, 5)
        Me.BTNYENISTOK.Name = "BTNYENISTOK"
        Me.BTNYENISTOK.Size = New System.Drawing.Size(107, 32)
        Me.BTNYENISTOK.TabIndex = 45
        Me.BTNYENISTOK.Text = "Yeni Stok [Ins]"
        '
        'BTN_VAZGEC
        '
        Me.BTN_VAZGEC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_VAZGEC.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTN_VAZGEC.ImageOptions.Image = CType(resources.GetObject("BTN_VAZGEC.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_VAZGEC.Location = New System.Drawing.Point(5, 5)
        Me.BTN_VAZGEC.Name = "BTN_VAZGEC"
        Me.BTN_VAZGEC.Size = New System.Drawing.Size(102, 32)
        Me.BTN_VAZGEC.TabIndex = 44
        Me.BTN_VAZGEC.Text = "Vazgeç"
        '
        'BTN_TAMAM
        '
        Me.BTN_TAMAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_TAMAM.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BTN_TAMAM.Appearance.Options.UseFont = True
        Me.BTN_TAMAM.ImageOptions.Image = CType(resources.GetObject("BTN_TAMAM.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_TAMAM.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BTN_TAMAM.Location = New System.Drawing.Point(767, 5)
        Me.BTN_TAMAM.Name = "BTN_TAMAM"
        Me.BTN_TAMAM.Size = New System.Drawing.Size(104, 32)
        Me.BTN_TAMAM.TabIndex = 43
        Me.BTN_TAMAM.Text = "Tamam"
        '
        'ARAMASONUCU
        '
        Me.ARAMASONUCU.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ARAMASONUCU.AutoSize = True
        Me.ARAMASONUCU.Location = New System.Drawing.Point(801, 12)
        Me.ARAMASONUCU.Name = "ARAMASONUCU"
        Me.ARAMASONUCU.Size = New System.Drawing.Size(85, 13)
        Me.ARAMASONUCU.TabIndex = 44
        Me.ARAMASONUCU.Text = "ARAMASONUCU"
        Me.ARAMASONUCU.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'YENISTOKKARTIMI
        '
        Me.YENISTOKKARTIMI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YENISTOKKARTIMI.AutoSize = True
        Me.YENISTOKKARTIMI.Location = New System.Drawing.Point(757, 12)
        Me.YENISTOKKARTIMI.Name = "YENISTOKKARTIMI"
        Me.YENISTOKKARTIMI.Size = New System.Drawing.Size(38, 13)
        Me.YENISTOKKARTIMI.TabIndex = 45
        Me.YENISTOKKARTIMI.Text = "HAYIR"
        Me.YENISTOKKARTIMI.Visible = False
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 47
        Me.LabelControl1.Text = "Belge Tipi :"
        '
        'BELGETIPI
        '
        Me.BELGETIPI.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BELGETIPI.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.BELGETIPI.Appearance.Options.UseFont = True
        Me.BELGETIPI.Appearance.Options.UseForeColor = True
        Me.BELGETIPI.Location = New System.Drawing.Point(70, 12)
        Me.BELGETIPI.Name = "BELGETIPI"
        Me.BELGETIPI.Size = New System.Drawing.Size(57, 13)
        Me.BELGETIPI.TabIndex = 46
        Me.BELGETIPI.Text = "BELGETIPI"
        '
        'BELGEIND
        '
        Me.BELGEIND.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BELGEIND.AutoSize = True
        Me.BELGEIND.Location = New System.Drawing.Point(738, 12)
        Me.BELGEIND.Name = "BELGEIND"
        Me.BELGEIND.Size = New System.Drawing.Size(13, 13)
        Me.BELGEIND.TabIndex = 48
        Me.BELGEIND.Text = "0"
        Me.BELGEIND.Visible = False
        '
        'ISLEMTIPI
        '
        Me.ISLEMTIPI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ISLEMTIPI.AutoSize = True
        Me.ISLEMTIPI.Location = New System.Drawing.Point(693, 12)
        Me.ISLEMTIPI.Name = "ISLEMTIPI"
        Me.ISLEMTIPI.Size = New System.Drawing.Size(41, 13)
        Me.ISLEMTIPI.TabIndex = 49
        Me.ISLEMTIPI.Text = "Toptan"
        Me.ISLEMTIPI.Visible = False
        '
        'CARIISK1
        '
        Me.CARIISK1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARIISK1.AutoSize = True
        Me.CARIISK1.Location = New System.Drawing.Point(636, 12)
        Me.CARIISK1.Name = "CARIISK1"
        Me.CARIISK1.Size = New System.Drawing.Size(13, 13)
        Me.CARIISK1.TabIndex = 50
        Me.CARIISK1.Text = "0"
        Me.CARIISK1.Visible = False
        '
        'CARIISK2
        '
        Me.CARIISK2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARIISK2.AutoSize = True
        Me.CARIISK2.Location = New System.Drawing.Point(655, 12)
        Me.CARIISK2.Name = "CARIISK2"
        Me.CARIISK2.Size = New System.Drawing.Size(13, 13)
        Me.CARIISK2.TabIndex = 51
        Me.CARIISK2.Text = "0"
        Me.CARIISK2.Visible = False
        '
        'CARIISK3
        '
        Me.CARIISK3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARIISK3.AutoSize = True
        Me.CARIISK3.Location = New System.Drawing.Point(674, 12)
        Me.CARIISK3.Name = "CARIISK3"
        Me.CARIISK3.Size = New System.Drawing.Size(13, 13)
        Me.CARIISK3.TabIndex = 52
        Me.CARIISK3.Text = "0"
        Me.CARIISK3.Visible = False
        '
        'CARIIND
        '
        Me.CARIIND.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CARIIND.AutoSize = True
        Me.CARIIND.Location = New System.Drawing.Point(617, 12)
        Me.CARIIND.Name = "CARIIND"
        Me.CARIIND.Size = New System.Drawing.Size(13, 13)
        Me.CARIIND.TabIndex = 53
        Me.CARIIND.Text = "0"
        Me.CARIIND.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(336, 5)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(128, 32)
        Me.SimpleButton2.TabIndex = 48
        Me.SimpleButton2.Text = "Fiyat Analizi [F7]"
        '
        'IF_frmFaturaStokAra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_VAZGEC
        Me.ClientSize = New System.Drawing.Size(900, 581)
        Me.Controls.Add(Me.CARIIND)
        Me.Controls.Add(Me.CARIISK3)
        Me.Controls.Add(Me.CARIISK2)
        Me.Controls.Add(Me.CARIISK1)
        Me.Controls.Add(Me.ISLEMTIPI)
        Me.Controls.Add(Me.BELGEIND)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.BELGETIPI)
        Me.Controls.Add(Me.YENISTOKKARTIMI)
        Me.Controls.Add(Me.ARAMASONUCU)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "IF_frmFaturaStokAra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stok Kartı Ara"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.STOKARAGRIDCONTROL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.STOKARAGRIDVIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BTNDUZENLE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTNYENISTOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_VAZGEC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_TAMAM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents STOKARAGRIDCONTROL As DevExpress.XtraGrid.GridControl
    Friend WithEvents STOKARAGRIDVIEW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BTNNOFILTER As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ARAMASONUCU As Label
    Friend WithEvents BTNSAVEVIEW As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents YENISTOKKARTIMI As Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BELGETIPI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BELGEIND As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents GörünümüDüzenleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GörünümüKaydetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ISLEMTIPI As Label
    Friend WithEvents CARIISK1 As Label
    Friend WithEvents CARIISK2 As Label
    Friend WithEvents CARIISK3 As Label
    Friend WithEvents YeniStokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DüzenleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents CARIIND As Label
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
