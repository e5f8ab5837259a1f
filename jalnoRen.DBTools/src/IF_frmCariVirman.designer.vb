<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmCariVirman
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmCariVirman))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BelgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BelgeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AraçlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HesapMakinasıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DövizKurlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtKurORJ = New DevExpress.XtraEditors.TextEdit()
        Me.GIRIS_CARIIND = New System.Windows.Forms.Label()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FRMKAPAT = New DevExpress.XtraEditors.SimpleButton()
        Me.IND = New System.Windows.Forms.Label()
        Me.BARKODLBL = New System.Windows.Forms.Label()
        Me.CIKIS_CARIIND = New System.Windows.Forms.Label()
        Me.txtIrsaliyeSeri = New DevExpress.XtraEditors.TextEdit()
        Me.txtIslemTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBelgeSeri = New DevExpress.XtraEditors.TextEdit()
        Me.txtIrsaliyeTarihi = New DevExpress.XtraEditors.DateEdit()
        Me.txtBelgeTarihi = New DevExpress.XtraEditors.DateEdit()
        Me.txtKurEX = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOK3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtOK2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtOK1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtParaBirimi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPersonelAdi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIrsaliyeNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtBelgeNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCikisCariKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCikisCariAdi = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtGirisCariKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGirisCariAdi = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAciklama = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNakitTutar = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtKurORJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeSeri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeSeri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeTarihi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeTarihi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurEX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOK3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOK2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOK1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParaBirimi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPersonelAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCikisCariKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCikisCariAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtGirisCariKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGirisCariAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNakitTutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeToolStripMenuItem, Me.AraçlarToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BelgeToolStripMenuItem
        '
        Me.BelgeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeKaydetToolStripMenuItem, Me.ToolStripSeparator2, Me.BelgeToolStripMenuItem1})
        Me.BelgeToolStripMenuItem.Name = "BelgeToolStripMenuItem"
        Me.BelgeToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.BelgeToolStripMenuItem.Text = "Belge"
        '
        'BelgeKaydetToolStripMenuItem
        '
        Me.BelgeKaydetToolStripMenuItem.Name = "BelgeKaydetToolStripMenuItem"
        Me.BelgeKaydetToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+S]"
        Me.BelgeKaydetToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.BelgeKaydetToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.BelgeKaydetToolStripMenuItem.Text = "Belge Kaydet"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(187, 6)
        '
        'BelgeToolStripMenuItem1
        '
        Me.BelgeToolStripMenuItem1.Name = "BelgeToolStripMenuItem1"
        Me.BelgeToolStripMenuItem1.ShortcutKeyDisplayString = "[Alt+Del]"
        Me.BelgeToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.BelgeToolStripMenuItem1.Size = New System.Drawing.Size(190, 22)
        Me.BelgeToolStripMenuItem1.Text = "Belgeyi Sil"
        '
        'AraçlarToolStripMenuItem
        '
        Me.AraçlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HesapMakinasıToolStripMenuItem, Me.ToolStripSeparator1, Me.DövizKurlarıToolStripMenuItem})
        Me.AraçlarToolStripMenuItem.Name = "AraçlarToolStripMenuItem"
        Me.AraçlarToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.AraçlarToolStripMenuItem.Text = "Araçlar"
        '
        'HesapMakinasıToolStripMenuItem
        '
        Me.HesapMakinasıToolStripMenuItem.Name = "HesapMakinasıToolStripMenuItem"
        Me.HesapMakinasıToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.HesapMakinasıToolStripMenuItem.Text = "Hesap Makinası"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(154, 6)
        '
        'DövizKurlarıToolStripMenuItem
        '
        Me.DövizKurlarıToolStripMenuItem.Name = "DövizKurlarıToolStripMenuItem"
        Me.DövizKurlarıToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DövizKurlarıToolStripMenuItem.Text = "Döviz Kurları"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl1.Controls.Add(Me.txtKurORJ)
        Me.GroupControl1.Controls.Add(Me.GIRIS_CARIIND)
        Me.GroupControl1.Controls.Add(Me.SimpleButton4)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.FRMKAPAT)
        Me.GroupControl1.Controls.Add(Me.IND)
        Me.GroupControl1.Controls.Add(Me.BARKODLBL)
        Me.GroupControl1.Controls.Add(Me.CIKIS_CARIIND)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeSeri)
        Me.GroupControl1.Controls.Add(Me.txtIslemTipi)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.txtBelgeSeri)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeTarihi)
        Me.GroupControl1.Controls.Add(Me.txtBelgeTarihi)
        Me.GroupControl1.Controls.Add(Me.txtKurEX)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.txtOK3)
        Me.GroupControl1.Controls.Add(Me.txtOK2)
        Me.GroupControl1.Controls.Add(Me.txtOK1)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.txtParaBirimi)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.txtPersonelAdi)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeNo)
        Me.GroupControl1.Controls.Add(Me.txtBelgeNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(534, 131)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "Belge Başlığı"
        '
        'txtKurORJ
        '
        Me.txtKurORJ.EditValue = "1"
        Me.txtKurORJ.Location = New System.Drawing.Point(97, 102)
        Me.txtKurORJ.Name = "txtKurORJ"
        Me.txtKurORJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtKurORJ.Properties.Appearance.Options.UseFont = True
        Me.txtKurORJ.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKurORJ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKurORJ.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKurORJ.Properties.Mask.EditMask = "n2"
        Me.txtKurORJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtKurORJ.Size = New System.Drawing.Size(160, 20)
        Me.txtKurORJ.TabIndex = 56
        '
        'GIRIS_CARIIND
        '
        Me.GIRIS_CARIIND.AutoSize = True
        Me.GIRIS_CARIIND.Location = New System.Drawing.Point(97, 3)
        Me.GIRIS_CARIIND.Name = "GIRIS_CARIIND"
        Me.GIRIS_CARIIND.Size = New System.Drawing.Size(84, 13)
        Me.GIRIS_CARIIND.TabIndex = 55
        Me.GIRIS_CARIIND.Text = "GIRIS_CARIIND"
        Me.GIRIS_CARIIND.Visible = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton4.Image = CType(resources.GetObject("SimpleButton4.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(503, 102)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton4.TabIndex = 54
        '
        'SimpleButton3
        '
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton3.Location = New System.Drawing.Point(503, 76)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton3.TabIndex = 53
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(503, 50)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton2.TabIndex = 52
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(503, 24)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton1.TabIndex = 51
        '
        'FRMKAPAT
        '
        Me.FRMKAPAT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.FRMKAPAT.Location = New System.Drawing.Point(962, -89)
        Me.FRMKAPAT.Name = "FRMKAPAT"
        Me.FRMKAPAT.Size = New System.Drawing.Size(40, 13)
        Me.FRMKAPAT.TabIndex = 46
        Me.FRMKAPAT.Text = "SimpleButton1"
        '
        'IND
        '
        Me.IND.AutoSize = True
        Me.IND.Location = New System.Drawing.Point(515, 3)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(13, 13)
        Me.IND.TabIndex = 45
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'BARKODLBL
        '
        Me.BARKODLBL.AutoSize = True
        Me.BARKODLBL.Location = New System.Drawing.Point(916, 5)
        Me.BARKODLBL.Name = "BARKODLBL"
        Me.BARKODLBL.Size = New System.Drawing.Size(0, 13)
        Me.BARKODLBL.TabIndex = 44
        Me.BARKODLBL.Visible = False
        '
        'CIKIS_CARIIND
        '
        Me.CIKIS_CARIIND.AutoSize = True
        Me.CIKIS_CARIIND.Location = New System.Drawing.Point(6, 3)
        Me.CIKIS_CARIIND.Name = "CIKIS_CARIIND"
        Me.CIKIS_CARIIND.Size = New System.Drawing.Size(83, 13)
        Me.CIKIS_CARIIND.TabIndex = 42
        Me.CIKIS_CARIIND.Text = "CIKIS_CARIIND"
        Me.CIKIS_CARIIND.Visible = False
        '
        'txtIrsaliyeSeri
        '
        Me.txtIrsaliyeSeri.Enabled = False
        Me.txtIrsaliyeSeri.Location = New System.Drawing.Point(870, -73)
        Me.txtIrsaliyeSeri.Name = "txtIrsaliyeSeri"
        Me.txtIrsaliyeSeri.Size = New System.Drawing.Size(34, 20)
        Me.txtIrsaliyeSeri.TabIndex = 15
        Me.txtIrsaliyeSeri.Visible = False
        '
        'txtIslemTipi
        '
        Me.txtIslemTipi.EditValue = "Toptan"
        Me.txtIslemTipi.Location = New System.Drawing.Point(870, -99)
        Me.txtIslemTipi.Name = "txtIslemTipi"
        Me.txtIslemTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIslemTipi.Properties.Items.AddRange(New Object() {"Toptan", "Perakende"})
        Me.txtIslemTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtIslemTipi.Size = New System.Drawing.Size(154, 20)
        Me.txtIslemTipi.TabIndex = 14
        Me.txtIslemTipi.Visible = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(788, -96)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl26.TabIndex = 38
        Me.LabelControl26.Text = "İşlem Tipi :"
        Me.LabelControl26.Visible = False
        '
        'txtBelgeSeri
        '
        Me.txtBelgeSeri.EditValue = "VRM"
        Me.txtBelgeSeri.Location = New System.Drawing.Point(97, 50)
        Me.txtBelgeSeri.Name = "txtBelgeSeri"
        Me.txtBelgeSeri.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBelgeSeri.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBelgeSeri.Properties.MaxLength = 3
        Me.txtBelgeSeri.Size = New System.Drawing.Size(35, 20)
        Me.txtBelgeSeri.TabIndex = 2
        '
        'txtIrsaliyeTarihi
        '
        Me.txtIrsaliyeTarihi.EditValue = Nothing
        Me.txtIrsaliyeTarihi.Enabled = False
        Me.txtIrsaliyeTarihi.Location = New System.Drawing.Point(870, -47)
        Me.txtIrsaliyeTarihi.Name = "txtIrsaliyeTarihi"
        Me.txtIrsaliyeTarihi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIrsaliyeTarihi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIrsaliyeTarihi.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/([012]?[1-9]|[123]0|31)/([123][0-9])?[0-9][0-9]"
        Me.txtIrsaliyeTarihi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtIrsaliyeTarihi.Size = New System.Drawing.Size(154, 20)
        Me.txtIrsaliyeTarihi.TabIndex = 17
        Me.txtIrsaliyeTarihi.Visible = False
        '
        'txtBelgeTarihi
        '
        Me.txtBelgeTarihi.EditValue = New Date(2017, 2, 12, 3, 41, 31, 528)
        Me.txtBelgeTarihi.Location = New System.Drawing.Point(97, 24)
        Me.txtBelgeTarihi.Name = "txtBelgeTarihi"
        Me.txtBelgeTarihi.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtBelgeTarihi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBelgeTarihi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBelgeTarihi.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtBelgeTarihi.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None)
        Me.txtBelgeTarihi.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.txtBelgeTarihi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtBelgeTarihi.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBelgeTarihi.Size = New System.Drawing.Size(160, 20)
        Me.txtBelgeTarihi.TabIndex = 1
        '
        'txtKurEX
        '
        Me.txtKurEX.Location = New System.Drawing.Point(766, -19)
        Me.txtKurEX.Name = "txtKurEX"
        Me.txtKurEX.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKurEX.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKurEX.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKurEX.Properties.DisplayFormat.FormatString = "n4"
        Me.txtKurEX.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurEX.Properties.EditFormat.FormatString = "n4"
        Me.txtKurEX.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurEX.Properties.Mask.EditMask = "n4"
        Me.txtKurEX.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtKurEX.Size = New System.Drawing.Size(46, 20)
        Me.txtKurEX.TabIndex = 32
        Me.txtKurEX.Visible = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(15, 104)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl14.TabIndex = 31
        Me.LabelControl14.Text = "Belge Kuru :"
        '
        'txtOK3
        '
        Me.txtOK3.Location = New System.Drawing.Point(345, 102)
        Me.txtOK3.Name = "txtOK3"
        Me.txtOK3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK3.Size = New System.Drawing.Size(159, 20)
        Me.txtOK3.TabIndex = 12
        '
        'txtOK2
        '
        Me.txtOK2.Location = New System.Drawing.Point(345, 76)
        Me.txtOK2.Name = "txtOK2"
        Me.txtOK2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK2.Size = New System.Drawing.Size(159, 20)
        Me.txtOK2.TabIndex = 11
        '
        'txtOK1
        '
        Me.txtOK1.Location = New System.Drawing.Point(345, 50)
        Me.txtOK1.Name = "txtOK1"
        Me.txtOK1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK1.Size = New System.Drawing.Size(159, 20)
        Me.txtOK1.TabIndex = 10
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(274, 105)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 27
        Me.LabelControl11.Text = "Özel Kod 3 :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(274, 79)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "Özel Kod 2 :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(274, 53)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl13.TabIndex = 25
        Me.LabelControl13.Text = "Özel Kod 1 :"
        '
        'txtParaBirimi
        '
        Me.txtParaBirimi.Location = New System.Drawing.Point(97, 76)
        Me.txtParaBirimi.Name = "txtParaBirimi"
        Me.txtParaBirimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtParaBirimi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtParaBirimi.Size = New System.Drawing.Size(160, 20)
        Me.txtParaBirimi.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(15, 79)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl10.TabIndex = 23
        Me.LabelControl10.Text = "* Para Birimi :"
        '
        'txtPersonelAdi
        '
        Me.txtPersonelAdi.Location = New System.Drawing.Point(345, 24)
        Me.txtPersonelAdi.Name = "txtPersonelAdi"
        Me.txtPersonelAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPersonelAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtPersonelAdi.Size = New System.Drawing.Size(159, 20)
        Me.txtPersonelAdi.TabIndex = 9
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(271, 27)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Personel :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(792, -43)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "İrsaliye Tarihi :"
        Me.LabelControl4.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(792, -70)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "İrsaliye No :"
        Me.LabelControl5.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(0, 53)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "* Belge Seri/No :"
        '
        'txtIrsaliyeNo
        '
        Me.txtIrsaliyeNo.Enabled = False
        Me.txtIrsaliyeNo.Location = New System.Drawing.Point(903, -73)
        Me.txtIrsaliyeNo.Name = "txtIrsaliyeNo"
        Me.txtIrsaliyeNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtIrsaliyeNo.Size = New System.Drawing.Size(121, 20)
        Me.txtIrsaliyeNo.TabIndex = 16
        Me.txtIrsaliyeNo.Visible = False
        '
        'txtBelgeNo
        '
        Me.txtBelgeNo.Location = New System.Drawing.Point(131, 50)
        Me.txtBelgeNo.Name = "txtBelgeNo"
        Me.txtBelgeNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtBelgeNo.Size = New System.Drawing.Size(126, 20)
        Me.txtBelgeNo.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(9, 29)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "* Belge Tarihi :"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.Location = New System.Drawing.Point(43, 31)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl16.TabIndex = 32
        Me.LabelControl16.Text = "Açıklama :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(24, 56)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "* Cari Adı :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(24, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "* Cari Kodu :"
        '
        'txtCikisCariKodu
        '
        Me.txtCikisCariKodu.Location = New System.Drawing.Point(100, 27)
        Me.txtCikisCariKodu.Name = "txtCikisCariKodu"
        Me.txtCikisCariKodu.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCikisCariKodu.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCikisCariKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCikisCariKodu.Properties.ReadOnly = True
        Me.txtCikisCariKodu.Size = New System.Drawing.Size(160, 20)
        Me.txtCikisCariKodu.TabIndex = 5
        '
        'txtCikisCariAdi
        '
        Me.txtCikisCariAdi.Location = New System.Drawing.Point(100, 53)
        Me.txtCikisCariAdi.Name = "txtCikisCariAdi"
        Me.txtCikisCariAdi.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCikisCariAdi.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCikisCariAdi.Properties.ReadOnly = True
        Me.txtCikisCariAdi.Size = New System.Drawing.Size(160, 20)
        Me.txtCikisCariAdi.TabIndex = 6
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.txtCikisCariKodu)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.txtCikisCariAdi)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 142)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(271, 81)
        Me.GroupControl2.TabIndex = 33
        Me.GroupControl2.Text = "Çıkış Carisi"
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Green
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.txtGirisCariKodu)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.txtGirisCariAdi)
        Me.GroupControl3.Location = New System.Drawing.Point(282, 142)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(257, 81)
        Me.GroupControl3.TabIndex = 34
        Me.GroupControl3.Text = "Giriş Carisi"
        '
        'txtGirisCariKodu
        '
        Me.txtGirisCariKodu.Location = New System.Drawing.Point(89, 27)
        Me.txtGirisCariKodu.Name = "txtGirisCariKodu"
        Me.txtGirisCariKodu.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtGirisCariKodu.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGirisCariKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtGirisCariKodu.Properties.ReadOnly = True
        Me.txtGirisCariKodu.Size = New System.Drawing.Size(159, 20)
        Me.txtGirisCariKodu.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(13, 56)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl7.TabIndex = 4
        Me.LabelControl7.Text = "* Cari Adı :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(13, 30)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "* Cari Kodu :"
        '
        'txtGirisCariAdi
        '
        Me.txtGirisCariAdi.Location = New System.Drawing.Point(89, 53)
        Me.txtGirisCariAdi.Name = "txtGirisCariAdi"
        Me.txtGirisCariAdi.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtGirisCariAdi.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGirisCariAdi.Properties.ReadOnly = True
        Me.txtGirisCariAdi.Size = New System.Drawing.Size(159, 20)
        Me.txtGirisCariAdi.TabIndex = 6
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl5.Appearance.Options.UseBackColor = True
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl5.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl5.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl5.Controls.Add(Me.txtAciklama)
        Me.GroupControl5.Controls.Add(Me.LabelControl15)
        Me.GroupControl5.Controls.Add(Me.txtNakitTutar)
        Me.GroupControl5.Controls.Add(Me.LabelControl16)
        Me.GroupControl5.Location = New System.Drawing.Point(5, 229)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(534, 56)
        Me.GroupControl5.TabIndex = 35
        Me.GroupControl5.Text = "Hareket Bilgileri"
        '
        'txtAciklama
        '
        Me.txtAciklama.Location = New System.Drawing.Point(100, 28)
        Me.txtAciklama.Name = "txtAciklama"
        Me.txtAciklama.Size = New System.Drawing.Size(160, 20)
        Me.txtAciklama.TabIndex = 35
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl15.Location = New System.Drawing.Point(318, 31)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl15.TabIndex = 34
        Me.LabelControl15.Text = "* Tutar :"
        '
        'txtNakitTutar
        '
        Me.txtNakitTutar.EditValue = "0"
        Me.txtNakitTutar.Location = New System.Drawing.Point(366, 26)
        Me.txtNakitTutar.Name = "txtNakitTutar"
        Me.txtNakitTutar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtNakitTutar.Properties.Appearance.Options.UseFont = True
        Me.txtNakitTutar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNakitTutar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNakitTutar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNakitTutar.Properties.Mask.EditMask = "n2"
        Me.txtNakitTutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtNakitTutar.Size = New System.Drawing.Size(159, 22)
        Me.txtNakitTutar.TabIndex = 33
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupControl1)
        Me.Panel1.Controls.Add(Me.GroupControl5)
        Me.Panel1.Controls.Add(Me.GroupControl2)
        Me.Panel1.Controls.Add(Me.GroupControl3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(544, 351)
        Me.Panel1.TabIndex = 36
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SimpleButton6)
        Me.GroupBox1.Controls.Add(Me.SimpleButton5)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 283)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 64)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        '
        'SimpleButton6
        '
        Me.SimpleButton6.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton6.Image = CType(resources.GetObject("SimpleButton6.Image"), System.Drawing.Image)
        Me.SimpleButton6.Location = New System.Drawing.Point(5, 11)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(103, 48)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "İ&ptal"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton5.Image = CType(resources.GetObject("SimpleButton5.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(427, 11)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(103, 48)
        Me.SimpleButton5.TabIndex = 0
        Me.SimpleButton5.Text = "&Tamam"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'frmYeniCariVirmanBordrosu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton5
        Me.ClientSize = New System.Drawing.Size(544, 375)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmYeniCariVirmanBordrosu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Virman Bordrosu"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtKurORJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeSeri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeSeri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeTarihi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeTarihi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurEX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOK3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOK2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOK1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParaBirimi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersonelAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCikisCariKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCikisCariAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtGirisCariKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGirisCariAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtAciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNakitTutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BelgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AraçlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HesapMakinasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DövizKurlarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BelgeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BelgeKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FRMKAPAT As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents IND As System.Windows.Forms.Label
    Friend WithEvents BARKODLBL As System.Windows.Forms.Label
    Friend WithEvents CIKIS_CARIIND As System.Windows.Forms.Label
    Friend WithEvents txtIrsaliyeSeri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIslemTipi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBelgeSeri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIrsaliyeTarihi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtBelgeTarihi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtKurEX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOK3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtOK2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtOK1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParaBirimi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPersonelAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIrsaliyeNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtBelgeNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCikisCariKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtCikisCariAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtGirisCariKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGirisCariAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GIRIS_CARIIND As System.Windows.Forms.Label
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNakitTutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAciklama As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtKurORJ As DevExpress.XtraEditors.TextEdit
End Class
