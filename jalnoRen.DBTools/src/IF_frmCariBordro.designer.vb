Partial Class IF_frmCariBordro
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmCariBordro))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BelgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeKopyalaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeYazdırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeAyarlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BelgeyiİptalEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İşlemlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CariDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.YeniSatırEkleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatırDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeçiliSatırlarıSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AraçlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HesapMakinesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.DövizKurlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltBelgelerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltBelgelerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeKalemleriDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblYeniSatirUyarisi = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.FATURAGRIDCONTROL = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.YeniSatırEkleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.İşlemDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeçiliSatırlarıSilToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FATURAGRIDVIEW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBELGEIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTUTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtTutar = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colGUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISLEMTIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPORTFOYNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVADE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtVade = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colORJVADE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCEKNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SatirSec = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.txtDovizTutar = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtCHIslemTipi = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtTahsilatTutari = New System.Windows.Forms.Label()
        Me.lblKalanTutar = New System.Windows.Forms.Label()
        Me.txtKalanTutar = New System.Windows.Forms.Label()
        Me.txtAnaToplam = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.KAPATILANFATURAIND = New System.Windows.Forms.Label()
        Me.ALTBELGEIND = New System.Windows.Forms.Label()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ALTACIKLAMA = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FRMKAPAT = New DevExpress.XtraEditors.SimpleButton()
        Me.IND = New System.Windows.Forms.Label()
        Me.BARKODLBL = New System.Windows.Forms.Label()
        Me.txtKurORJ = New DevExpress.XtraEditors.TextEdit()
        Me.CARIIND = New System.Windows.Forms.Label()
        Me.txtIrsaliyeSeri = New DevExpress.XtraEditors.TextEdit()
        Me.txtIslemTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBelgeSeri = New DevExpress.XtraEditors.TextEdit()
        Me.txtEvrakTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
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
        Me.txtKasa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSube = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIrsaliyeNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtBelgeNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCariKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCariAdi = New DevExpress.XtraEditors.TextEdit()
        Me.btnKAPAT = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.Timer2 = New System.Windows.Forms.Timer()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.FATURAGRIDCONTROL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FATURAGRIDVIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTutar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVade.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatirSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDovizTutar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCHIslemTipi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtAnaToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TXT_ALTACIKLAMA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurORJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeSeri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeSeri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEvrakTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtKasa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSube.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCariKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCariAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeToolStripMenuItem, Me.İşlemlerToolStripMenuItem, Me.AraçlarToolStripMenuItem, Me.AltBelgelerToolStripMenuItem, Me.GörünümToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1009, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BelgeToolStripMenuItem
        '
        Me.BelgeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeKopyalaToolStripMenuItem, Me.BelgeYazdırToolStripMenuItem, Me.BelgeAyarlarıToolStripMenuItem, Me.ToolStripSeparator1, Me.BelgeyiİptalEtToolStripMenuItem})
        Me.BelgeToolStripMenuItem.Name = "BelgeToolStripMenuItem"
        Me.BelgeToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.BelgeToolStripMenuItem.Text = "Belge"
        '
        'BelgeKopyalaToolStripMenuItem
        '
        Me.BelgeKopyalaToolStripMenuItem.Enabled = False
        Me.BelgeKopyalaToolStripMenuItem.Name = "BelgeKopyalaToolStripMenuItem"
        Me.BelgeKopyalaToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+K]"
        Me.BelgeKopyalaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.BelgeKopyalaToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeKopyalaToolStripMenuItem.Text = "Belge Kopyala"
        '
        'BelgeYazdırToolStripMenuItem
        '
        Me.BelgeYazdırToolStripMenuItem.Name = "BelgeYazdırToolStripMenuItem"
        Me.BelgeYazdırToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+P]"
        Me.BelgeYazdırToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.BelgeYazdırToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeYazdırToolStripMenuItem.Text = "Belge Yazdır"
        '
        'BelgeAyarlarıToolStripMenuItem
        '
        Me.BelgeAyarlarıToolStripMenuItem.Name = "BelgeAyarlarıToolStripMenuItem"
        Me.BelgeAyarlarıToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeAyarlarıToolStripMenuItem.Text = "Belge Ayarları"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(194, 6)
        '
        'BelgeyiİptalEtToolStripMenuItem
        '
        Me.BelgeyiİptalEtToolStripMenuItem.Name = "BelgeyiİptalEtToolStripMenuItem"
        Me.BelgeyiİptalEtToolStripMenuItem.ShortcutKeyDisplayString = "[Alt+Del]"
        Me.BelgeyiİptalEtToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.BelgeyiİptalEtToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeyiİptalEtToolStripMenuItem.Text = "Belgeyi Sil"
        '
        'İşlemlerToolStripMenuItem
        '
        Me.İşlemlerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CariDüzenleToolStripMenuItem, Me.ToolStripSeparator2, Me.YeniSatırEkleToolStripMenuItem, Me.SatırDüzenleToolStripMenuItem, Me.SeçiliSatırlarıSilToolStripMenuItem, Me.ToolStripSeparator3, Me.ÇekSenetDetaylarıGösterToolStripMenuItem})
        Me.İşlemlerToolStripMenuItem.Name = "İşlemlerToolStripMenuItem"
        Me.İşlemlerToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.İşlemlerToolStripMenuItem.Text = "İşlemler"
        '
        'CariDüzenleToolStripMenuItem
        '
        Me.CariDüzenleToolStripMenuItem.Name = "CariDüzenleToolStripMenuItem"
        Me.CariDüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[F12]"
        Me.CariDüzenleToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CariDüzenleToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.CariDüzenleToolStripMenuItem.Text = "Cari Düzenle"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(244, 6)
        '
        'YeniSatırEkleToolStripMenuItem
        '
        Me.YeniSatırEkleToolStripMenuItem.Name = "YeniSatırEkleToolStripMenuItem"
        Me.YeniSatırEkleToolStripMenuItem.ShortcutKeyDisplayString = "[Insert]"
        Me.YeniSatırEkleToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.YeniSatırEkleToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.YeniSatırEkleToolStripMenuItem.Text = "Yeni Satır Ekle"
        '
        'SatırDüzenleToolStripMenuItem
        '
        Me.SatırDüzenleToolStripMenuItem.Name = "SatırDüzenleToolStripMenuItem"
        Me.SatırDüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[F4]"
        Me.SatırDüzenleToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.SatırDüzenleToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SatırDüzenleToolStripMenuItem.Text = "İşlem Düzenle"
        '
        'SeçiliSatırlarıSilToolStripMenuItem
        '
        Me.SeçiliSatırlarıSilToolStripMenuItem.Name = "SeçiliSatırlarıSilToolStripMenuItem"
        Me.SeçiliSatırlarıSilToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+Del]"
        Me.SeçiliSatırlarıSilToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.SeçiliSatırlarıSilToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SeçiliSatırlarıSilToolStripMenuItem.Text = "Seçili Satır(ları) Sil"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(244, 6)
        '
        'ÇekSenetDetaylarıGösterToolStripMenuItem
        '
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem.Name = "ÇekSenetDetaylarıGösterToolStripMenuItem"
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem.ShortcutKeyDisplayString = "[F8]"
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem.Text = "Çek / Senet Detayları Göster"
        '
        'AraçlarToolStripMenuItem
        '
        Me.AraçlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HesapMakinesiToolStripMenuItem, Me.ToolStripSeparator6, Me.DövizKurlarıToolStripMenuItem})
        Me.AraçlarToolStripMenuItem.Name = "AraçlarToolStripMenuItem"
        Me.AraçlarToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.AraçlarToolStripMenuItem.Text = "Araçlar"
        '
        'HesapMakinesiToolStripMenuItem
        '
        Me.HesapMakinesiToolStripMenuItem.Name = "HesapMakinesiToolStripMenuItem"
        Me.HesapMakinesiToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.HesapMakinesiToolStripMenuItem.Text = "Hesap Makinesi"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(154, 6)
        '
        'DövizKurlarıToolStripMenuItem
        '
        Me.DövizKurlarıToolStripMenuItem.Name = "DövizKurlarıToolStripMenuItem"
        Me.DövizKurlarıToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DövizKurlarıToolStripMenuItem.Text = "Döviz Kurları"
        '
        'AltBelgelerToolStripMenuItem
        '
        Me.AltBelgelerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltBelgelerToolStripMenuItem1})
        Me.AltBelgelerToolStripMenuItem.Name = "AltBelgelerToolStripMenuItem"
        Me.AltBelgelerToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.AltBelgelerToolStripMenuItem.Text = "Belge Takip"
        '
        'AltBelgelerToolStripMenuItem1
        '
        Me.AltBelgelerToolStripMenuItem1.Name = "AltBelgelerToolStripMenuItem1"
        Me.AltBelgelerToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.AltBelgelerToolStripMenuItem1.Text = "Bağlantılı Belge"
        '
        'GörünümToolStripMenuItem
        '
        Me.GörünümToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeKalemleriDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem})
        Me.GörünümToolStripMenuItem.Name = "GörünümToolStripMenuItem"
        Me.GörünümToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.GörünümToolStripMenuItem.Text = "Görünüm"
        '
        'BelgeKalemleriDüzenleToolStripMenuItem
        '
        Me.BelgeKalemleriDüzenleToolStripMenuItem.Name = "BelgeKalemleriDüzenleToolStripMenuItem"
        Me.BelgeKalemleriDüzenleToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.BelgeKalemleriDüzenleToolStripMenuItem.Text = "Görünümü Düzenle"
        '
        'GörünümüKaydetToolStripMenuItem
        '
        Me.GörünümüKaydetToolStripMenuItem.Name = "GörünümüKaydetToolStripMenuItem"
        Me.GörünümüKaydetToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.GörünümüKaydetToolStripMenuItem.Text = "Görünümü Kaydet"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl3.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl3.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl3.Controls.Add(Me.lblYeniSatirUyarisi)
        Me.GroupControl3.Controls.Add(Me.ProgressPanel1)
        Me.GroupControl3.Controls.Add(Me.FATURAGRIDCONTROL)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.GroupStyle = CType(3, DevExpress.Utils.GroupStyle)
        Me.GroupControl3.Location = New System.Drawing.Point(0, 155)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1009, 313)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Belge Hareketleri"
        '
        'lblYeniSatirUyarisi
        '
        Me.lblYeniSatirUyarisi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblYeniSatirUyarisi.Appearance.BackColor = System.Drawing.Color.White
        Me.lblYeniSatirUyarisi.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblYeniSatirUyarisi.Appearance.Options.UseBackColor = True
        Me.lblYeniSatirUyarisi.Appearance.Options.UseForeColor = True
        Me.lblYeniSatirUyarisi.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblYeniSatirUyarisi.Location = New System.Drawing.Point(340, 188)
        Me.lblYeniSatirUyarisi.Name = "lblYeniSatirUyarisi"
        Me.lblYeniSatirUyarisi.Size = New System.Drawing.Size(344, 17)
        Me.lblYeniSatirUyarisi.TabIndex = 57
        Me.lblYeniSatirUyarisi.Text = "< Yeni Satır Eklemek İçin (Insert, + veya Aşağı Ok Tuşu) nu Kullanınız >"
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProgressPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel1.Appearance.Options.UseBackColor = True
        Me.ProgressPanel1.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressPanel1.AppearanceCaption.Options.UseFont = True
        Me.ProgressPanel1.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressPanel1.AppearanceDescription.Options.UseFont = True
        Me.ProgressPanel1.BarAnimationElementThickness = 2
        Me.ProgressPanel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ProgressPanel1.Caption = "Lütfen Bekleyiniz"
        Me.ProgressPanel1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.ProgressPanel1.Description = "Stoklar Ekleniyor ..."
        Me.ProgressPanel1.ImageHorzOffset = 15
        Me.ProgressPanel1.Location = New System.Drawing.Point(401, 122)
        Me.ProgressPanel1.MaximumSize = New System.Drawing.Size(192, 60)
        Me.ProgressPanel1.MinimumSize = New System.Drawing.Size(192, 60)
        Me.ProgressPanel1.Name = "ProgressPanel1"
        Me.ProgressPanel1.ShowDescription = False
        Me.ProgressPanel1.Size = New System.Drawing.Size(192, 60)
        Me.ProgressPanel1.TabIndex = 1000
        Me.ProgressPanel1.Text = "ProgressPanel1"
        Me.ProgressPanel1.UseWaitCursor = True
        Me.ProgressPanel1.Visible = False
        '
        'FATURAGRIDCONTROL
        '
        Me.FATURAGRIDCONTROL.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FATURAGRIDCONTROL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FATURAGRIDCONTROL.EmbeddedNavigator.Buttons.EnabledAutoRepeat = False
        Me.FATURAGRIDCONTROL.Location = New System.Drawing.Point(0, 20)
        Me.FATURAGRIDCONTROL.MainView = Me.FATURAGRIDVIEW
        Me.FATURAGRIDCONTROL.Name = "FATURAGRIDCONTROL"
        Me.FATURAGRIDCONTROL.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.SatirSec, Me.txtVade, Me.txtTutar, Me.txtDovizTutar, Me.txtCHIslemTipi})
        Me.FATURAGRIDCONTROL.Size = New System.Drawing.Size(1009, 293)
        Me.FATURAGRIDCONTROL.TabIndex = 0
        Me.FATURAGRIDCONTROL.UseDisabledStatePainter = False
        Me.FATURAGRIDCONTROL.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.FATURAGRIDVIEW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniSatırEkleToolStripMenuItem1, Me.İşlemDüzenleToolStripMenuItem, Me.ToolStripSeparator4, Me.SeçiliSatırlarıSilToolStripMenuItem1, Me.ToolStripSeparator5, Me.ÇekSenetDetaylarıGösterToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(248, 104)
        '
        'YeniSatırEkleToolStripMenuItem1
        '
        Me.YeniSatırEkleToolStripMenuItem1.Name = "YeniSatırEkleToolStripMenuItem1"
        Me.YeniSatırEkleToolStripMenuItem1.ShortcutKeyDisplayString = "[Ins]"
        Me.YeniSatırEkleToolStripMenuItem1.Size = New System.Drawing.Size(247, 22)
        Me.YeniSatırEkleToolStripMenuItem1.Text = "Yeni Satır Ekle"
        '
        'İşlemDüzenleToolStripMenuItem
        '
        Me.İşlemDüzenleToolStripMenuItem.Name = "İşlemDüzenleToolStripMenuItem"
        Me.İşlemDüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[F4]"
        Me.İşlemDüzenleToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.İşlemDüzenleToolStripMenuItem.Text = "İşlem Düzenle"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(244, 6)
        '
        'SeçiliSatırlarıSilToolStripMenuItem1
        '
        Me.SeçiliSatırlarıSilToolStripMenuItem1.Name = "SeçiliSatırlarıSilToolStripMenuItem1"
        Me.SeçiliSatırlarıSilToolStripMenuItem1.ShortcutKeyDisplayString = "[Ctrl+Del]"
        Me.SeçiliSatırlarıSilToolStripMenuItem1.Size = New System.Drawing.Size(247, 22)
        Me.SeçiliSatırlarıSilToolStripMenuItem1.Text = "Seçili Satır(ları) Sil"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(244, 6)
        '
        'ÇekSenetDetaylarıGösterToolStripMenuItem1
        '
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem1.Name = "ÇekSenetDetaylarıGösterToolStripMenuItem1"
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem1.ShortcutKeyDisplayString = "[F8]"
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem1.Size = New System.Drawing.Size(247, 22)
        Me.ÇekSenetDetaylarıGösterToolStripMenuItem1.Text = "Çek / Senet Detayları Göster"
        '
        'FATURAGRIDVIEW
        '
        Me.FATURAGRIDVIEW.ActiveFilterEnabled = False
        Me.FATURAGRIDVIEW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.FATURAGRIDVIEW.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIND, Me.colBELGEIND, Me.colTUTAR, Me.colGUN, Me.colISLEMTIPI, Me.colPORTFOYNO, Me.colVADE, Me.colACIKLAMA, Me.colORJVADE, Me.colCEKNO})
        Me.FATURAGRIDVIEW.FixedLineWidth = 1
        Me.FATURAGRIDVIEW.GridControl = Me.FATURAGRIDCONTROL
        Me.FATURAGRIDVIEW.Name = "FATURAGRIDVIEW"
        Me.FATURAGRIDVIEW.NewItemRowText = "Yeni Satır Ekle"
        Me.FATURAGRIDVIEW.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.FATURAGRIDVIEW.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.FATURAGRIDVIEW.OptionsCustomization.AllowFilter = False
        Me.FATURAGRIDVIEW.OptionsCustomization.AllowSort = False
        Me.FATURAGRIDVIEW.OptionsDetail.EnableMasterViewMode = False
        Me.FATURAGRIDVIEW.OptionsEditForm.BindingMode = DevExpress.XtraGrid.Views.Grid.EditFormBindingMode.Direct
        Me.FATURAGRIDVIEW.OptionsEditForm.EditFormColumnCount = 0
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowOnDoubleClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowOnEnterKey = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowOnF2Key = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowUpdateCancelPanel = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsFilter.AllowFilterEditor = False
        Me.FATURAGRIDVIEW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.FATURAGRIDVIEW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.FATURAGRIDVIEW.OptionsFind.AllowFindPanel = False
        Me.FATURAGRIDVIEW.OptionsFind.ClearFindOnClose = False
        Me.FATURAGRIDVIEW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.FindClick
        Me.FATURAGRIDVIEW.OptionsFind.FindNullPrompt = "Fatura Kalemi Ara..."
        Me.FATURAGRIDVIEW.OptionsFind.HighlightFindResults = False
        Me.FATURAGRIDVIEW.OptionsFind.ShowClearButton = False
        Me.FATURAGRIDVIEW.OptionsFind.ShowFindButton = False
        Me.FATURAGRIDVIEW.OptionsLayout.Columns.AddNewColumns = False
        Me.FATURAGRIDVIEW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FATURAGRIDVIEW.OptionsMenu.EnableColumnMenu = False
        Me.FATURAGRIDVIEW.OptionsMenu.EnableGroupPanelMenu = False
        Me.FATURAGRIDVIEW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.FATURAGRIDVIEW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.FATURAGRIDVIEW.OptionsNavigation.AutoMoveRowFocus = False
        Me.FATURAGRIDVIEW.OptionsNavigation.UseOfficePageNavigation = False
        Me.FATURAGRIDVIEW.OptionsNavigation.UseTabKey = False
        Me.FATURAGRIDVIEW.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.FATURAGRIDVIEW.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.FATURAGRIDVIEW.OptionsSelection.EnableAppearanceHideSelection = False
        Me.FATURAGRIDVIEW.OptionsSelection.MultiSelect = True
        Me.FATURAGRIDVIEW.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.FATURAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInPrintExport = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsSelection.UseIndicatorForSelection = False
        Me.FATURAGRIDVIEW.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.FATURAGRIDVIEW.OptionsView.AutoCalcPreviewLineCount = True
        Me.FATURAGRIDVIEW.OptionsView.EnableAppearanceEvenRow = True
        Me.FATURAGRIDVIEW.OptionsView.EnableAppearanceOddRow = True
        Me.FATURAGRIDVIEW.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.FATURAGRIDVIEW.OptionsView.ShowFooter = True
        Me.FATURAGRIDVIEW.OptionsView.ShowGroupPanel = False
        Me.FATURAGRIDVIEW.OptionsView.ShowIndicator = False
        Me.FATURAGRIDVIEW.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colIND
        '
        Me.colIND.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colIND.AppearanceHeader.ForeColor = System.Drawing.Color.Green
        Me.colIND.AppearanceHeader.Options.UseFont = True
        Me.colIND.AppearanceHeader.Options.UseForeColor = True
        Me.colIND.AppearanceHeader.Options.UseTextOptions = True
        Me.colIND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIND.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIND.FieldName = "IND"
        Me.colIND.Name = "colIND"
        Me.colIND.OptionsColumn.AllowEdit = False
        Me.colIND.OptionsColumn.ReadOnly = True
        Me.colIND.Visible = True
        Me.colIND.VisibleIndex = 1
        '
        'colBELGEIND
        '
        Me.colBELGEIND.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colBELGEIND.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colBELGEIND.AppearanceHeader.Options.UseFont = True
        Me.colBELGEIND.AppearanceHeader.Options.UseForeColor = True
        Me.colBELGEIND.AppearanceHeader.Options.UseTextOptions = True
        Me.colBELGEIND.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBELGEIND.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colBELGEIND.FieldName = "BELGEIND"
        Me.colBELGEIND.Name = "colBELGEIND"
        Me.colBELGEIND.OptionsColumn.AllowEdit = False
        Me.colBELGEIND.OptionsColumn.ReadOnly = True
        Me.colBELGEIND.Visible = True
        Me.colBELGEIND.VisibleIndex = 2
        '
        'colTUTAR
        '
        Me.colTUTAR.AppearanceCell.Options.UseTextOptions = True
        Me.colTUTAR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTUTAR.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colTUTAR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colTUTAR.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colTUTAR.AppearanceHeader.Options.UseFont = True
        Me.colTUTAR.AppearanceHeader.Options.UseForeColor = True
        Me.colTUTAR.AppearanceHeader.Options.UseTextOptions = True
        Me.colTUTAR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTUTAR.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colTUTAR.ColumnEdit = Me.txtTutar
        Me.colTUTAR.DisplayFormat.FormatString = "n2"
        Me.colTUTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTUTAR.FieldName = "TUTAR"
        Me.colTUTAR.GroupFormat.FormatString = "n2"
        Me.colTUTAR.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTUTAR.Name = "colTUTAR"
        Me.colTUTAR.Visible = True
        Me.colTUTAR.VisibleIndex = 8
        '
        'txtTutar
        '
        Me.txtTutar.Appearance.Options.UseTextOptions = True
        Me.txtTutar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTutar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTutar.AutoHeight = False
        Me.txtTutar.DisplayFormat.FormatString = "n2"
        Me.txtTutar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTutar.EditFormat.FormatString = "n2"
        Me.txtTutar.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTutar.Name = "txtTutar"
        '
        'colGUN
        '
        Me.colGUN.AppearanceCell.Options.UseTextOptions = True
        Me.colGUN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGUN.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colGUN.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colGUN.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colGUN.AppearanceHeader.Options.UseFont = True
        Me.colGUN.AppearanceHeader.Options.UseForeColor = True
        Me.colGUN.AppearanceHeader.Options.UseTextOptions = True
        Me.colGUN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGUN.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colGUN.FieldName = "GUN"
        Me.colGUN.Name = "colGUN"
        Me.colGUN.Visible = True
        Me.colGUN.VisibleIndex = 7
        '
        'colISLEMTIPI
        '
        Me.colISLEMTIPI.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colISLEMTIPI.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colISLEMTIPI.AppearanceHeader.Options.UseFont = True
        Me.colISLEMTIPI.AppearanceHeader.Options.UseForeColor = True
        Me.colISLEMTIPI.AppearanceHeader.Options.UseTextOptions = True
        Me.colISLEMTIPI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colISLEMTIPI.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colISLEMTIPI.FieldName = "ISLEMTIPI"
        Me.colISLEMTIPI.Name = "colISLEMTIPI"
        Me.colISLEMTIPI.OptionsColumn.AllowEdit = False
        Me.colISLEMTIPI.OptionsColumn.ReadOnly = True
        Me.colISLEMTIPI.Visible = True
        Me.colISLEMTIPI.VisibleIndex = 3
        '
        'colPORTFOYNO
        '
        Me.colPORTFOYNO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colPORTFOYNO.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colPORTFOYNO.AppearanceHeader.Options.UseFont = True
        Me.colPORTFOYNO.AppearanceHeader.Options.UseForeColor = True
        Me.colPORTFOYNO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPORTFOYNO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPORTFOYNO.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colPORTFOYNO.FieldName = "PORTFOYNO"
        Me.colPORTFOYNO.Name = "colPORTFOYNO"
        Me.colPORTFOYNO.Visible = True
        Me.colPORTFOYNO.VisibleIndex = 4
        '
        'colVADE
        '
        Me.colVADE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colVADE.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colVADE.AppearanceHeader.Options.UseFont = True
        Me.colVADE.AppearanceHeader.Options.UseForeColor = True
        Me.colVADE.AppearanceHeader.Options.UseTextOptions = True
        Me.colVADE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVADE.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colVADE.ColumnEdit = Me.txtVade
        Me.colVADE.FieldName = "VADE"
        Me.colVADE.Name = "colVADE"
        Me.colVADE.Visible = True
        Me.colVADE.VisibleIndex = 6
        '
        'txtVade
        '
        Me.txtVade.AutoHeight = False
        Me.txtVade.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVade.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVade.Name = "txtVade"
        '
        'colACIKLAMA
        '
        Me.colACIKLAMA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colACIKLAMA.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colACIKLAMA.AppearanceHeader.Options.UseFont = True
        Me.colACIKLAMA.AppearanceHeader.Options.UseForeColor = True
        Me.colACIKLAMA.AppearanceHeader.Options.UseTextOptions = True
        Me.colACIKLAMA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACIKLAMA.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colACIKLAMA.FieldName = "ACIKLAMA"
        Me.colACIKLAMA.Name = "colACIKLAMA"
        Me.colACIKLAMA.Visible = True
        Me.colACIKLAMA.VisibleIndex = 5
        '
        'colORJVADE
        '
        Me.colORJVADE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colORJVADE.AppearanceHeader.ForeColor = System.Drawing.Color.Maroon
        Me.colORJVADE.AppearanceHeader.Options.UseFont = True
        Me.colORJVADE.AppearanceHeader.Options.UseForeColor = True
        Me.colORJVADE.AppearanceHeader.Options.UseTextOptions = True
        Me.colORJVADE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colORJVADE.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colORJVADE.Caption = "ORJVADE"
        Me.colORJVADE.FieldName = "ORJVADE"
        Me.colORJVADE.Name = "colORJVADE"
        Me.colORJVADE.OptionsColumn.AllowEdit = False
        Me.colORJVADE.OptionsColumn.ReadOnly = True
        Me.colORJVADE.Visible = True
        Me.colORJVADE.VisibleIndex = 9
        '
        'colCEKNO
        '
        Me.colCEKNO.Caption = "CEKNO"
        Me.colCEKNO.FieldName = "CEKNO"
        Me.colCEKNO.Name = "colCEKNO"
        '
        'SatirSec
        '
        Me.SatirSec.AutoHeight = False
        Me.SatirSec.Caption = "SEC"
        Me.SatirSec.CheckStyle = CType(4, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.SatirSec.DisplayValueChecked = "Secildi"
        Me.SatirSec.DisplayValueGrayed = "Belirsiz"
        Me.SatirSec.DisplayValueUnchecked = "Secilmedi"
        Me.SatirSec.Name = "SatirSec"
        Me.SatirSec.NullStyle = CType(0, DevExpress.XtraEditors.Controls.StyleIndeterminate)
        '
        'txtDovizTutar
        '
        Me.txtDovizTutar.Appearance.Options.UseTextOptions = True
        Me.txtDovizTutar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDovizTutar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtDovizTutar.AutoHeight = False
        Me.txtDovizTutar.DisplayFormat.FormatString = "n2"
        Me.txtDovizTutar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovizTutar.EditFormat.FormatString = "n2"
        Me.txtDovizTutar.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDovizTutar.Name = "txtDovizTutar"
        '
        'txtCHIslemTipi
        '
        Me.txtCHIslemTipi.AutoHeight = False
        Me.txtCHIslemTipi.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCHIslemTipi.Items.AddRange(New Object() {"Nakit", "Dekont", "Kredi Kartı", "Çek", "Senet", "Hediye Çeki"})
        Me.txtCHIslemTipi.Name = "txtCHIslemTipi"
        Me.txtCHIslemTipi.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl2.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl2.Controls.Add(Me.txtTahsilatTutari)
        Me.GroupControl2.Controls.Add(Me.lblKalanTutar)
        Me.GroupControl2.Controls.Add(Me.txtKalanTutar)
        Me.GroupControl2.Controls.Add(Me.txtAnaToplam)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.GroupStyle = CType(3, DevExpress.Utils.GroupStyle)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 468)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1009, 67)
        Me.GroupControl2.TabIndex = 10
        Me.GroupControl2.Text = "Belge Alt Bilgiler"
        '
        'txtTahsilatTutari
        '
        Me.txtTahsilatTutari.AutoSize = True
        Me.txtTahsilatTutari.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtTahsilatTutari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTahsilatTutari.Location = New System.Drawing.Point(708, 27)
        Me.txtTahsilatTutari.Name = "txtTahsilatTutari"
        Me.txtTahsilatTutari.Size = New System.Drawing.Size(58, 25)
        Me.txtTahsilatTutari.TabIndex = 37
        Me.txtTahsilatTutari.Text = "0,00"
        Me.txtTahsilatTutari.Visible = False
        '
        'lblKalanTutar
        '
        Me.lblKalanTutar.AutoSize = True
        Me.lblKalanTutar.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblKalanTutar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblKalanTutar.Location = New System.Drawing.Point(14, 32)
        Me.lblKalanTutar.Name = "lblKalanTutar"
        Me.lblKalanTutar.Size = New System.Drawing.Size(116, 19)
        Me.lblKalanTutar.TabIndex = 36
        Me.lblKalanTutar.Text = "Kalan Tutar :"
        Me.lblKalanTutar.Visible = False
        '
        'txtKalanTutar
        '
        Me.txtKalanTutar.AutoSize = True
        Me.txtKalanTutar.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtKalanTutar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKalanTutar.Location = New System.Drawing.Point(136, 27)
        Me.txtKalanTutar.Name = "txtKalanTutar"
        Me.txtKalanTutar.Size = New System.Drawing.Size(58, 25)
        Me.txtKalanTutar.TabIndex = 35
        Me.txtKalanTutar.Text = "0,00"
        Me.txtKalanTutar.Visible = False
        '
        'txtAnaToplam
        '
        Me.txtAnaToplam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnaToplam.Cursor = System.Windows.Forms.Cursors.No
        Me.txtAnaToplam.EditValue = "0,00"
        Me.txtAnaToplam.Location = New System.Drawing.Point(871, 29)
        Me.txtAnaToplam.Name = "txtAnaToplam"
        Me.txtAnaToplam.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAnaToplam.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAnaToplam.Properties.Appearance.Options.UseFont = True
        Me.txtAnaToplam.Properties.Appearance.Options.UseForeColor = True
        Me.txtAnaToplam.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAnaToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAnaToplam.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnaToplam.Properties.ReadOnly = True
        Me.txtAnaToplam.Size = New System.Drawing.Size(126, 26)
        Me.txtAnaToplam.TabIndex = 34
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl15.Location = New System.Drawing.Point(783, 29)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(87, 26)
        Me.LabelControl15.TabIndex = 33
        Me.LabelControl15.Text = "Toplam :"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl1.Controls.Add(Me.KAPATILANFATURAIND)
        Me.GroupControl1.Controls.Add(Me.ALTBELGEIND)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.SimpleButton4)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.FRMKAPAT)
        Me.GroupControl1.Controls.Add(Me.IND)
        Me.GroupControl1.Controls.Add(Me.BARKODLBL)
        Me.GroupControl1.Controls.Add(Me.txtKurORJ)
        Me.GroupControl1.Controls.Add(Me.CARIIND)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeSeri)
        Me.GroupControl1.Controls.Add(Me.txtIslemTipi)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.txtBelgeSeri)
        Me.GroupControl1.Controls.Add(Me.txtEvrakTipi)
        Me.GroupControl1.Controls.Add(Me.LabelControl25)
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
        Me.GroupControl1.Controls.Add(Me.txtKasa)
        Me.GroupControl1.Controls.Add(Me.txtSube)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeNo)
        Me.GroupControl1.Controls.Add(Me.txtBelgeNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtCariKodu)
        Me.GroupControl1.Controls.Add(Me.txtCariAdi)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.GroupStyle = CType(3, DevExpress.Utils.GroupStyle)
        Me.GroupControl1.Location = New System.Drawing.Point(0, 24)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1009, 131)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "Belge Başlığı"
        '
        'KAPATILANFATURAIND
        '
        Me.KAPATILANFATURAIND.AutoSize = True
        Me.KAPATILANFATURAIND.Location = New System.Drawing.Point(953, 3)
        Me.KAPATILANFATURAIND.Name = "KAPATILANFATURAIND"
        Me.KAPATILANFATURAIND.Size = New System.Drawing.Size(13, 13)
        Me.KAPATILANFATURAIND.TabIndex = 56
        Me.KAPATILANFATURAIND.Text = "0"
        Me.KAPATILANFATURAIND.Visible = False
        '
        'ALTBELGEIND
        '
        Me.ALTBELGEIND.AutoSize = True
        Me.ALTBELGEIND.Location = New System.Drawing.Point(972, 3)
        Me.ALTBELGEIND.Name = "ALTBELGEIND"
        Me.ALTBELGEIND.Size = New System.Drawing.Size(13, 13)
        Me.ALTBELGEIND.TabIndex = 55
        Me.ALTBELGEIND.Text = "0"
        Me.ALTBELGEIND.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl16.Location = New System.Drawing.Point(766, 53)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl16.TabIndex = 32
        Me.LabelControl16.Text = "Açıklama :"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton4.Location = New System.Drawing.Point(742, 102)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton4.TabIndex = 54
        '
        'SimpleButton3
        '
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton3.Location = New System.Drawing.Point(742, 76)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton3.TabIndex = 53
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl4.Controls.Add(Me.TXT_ALTACIKLAMA)
        Me.GroupControl4.Location = New System.Drawing.Point(779, 68)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(223, 54)
        Me.GroupControl4.TabIndex = 21
        Me.GroupControl4.Text = "Açıklama :"
        '
        'TXT_ALTACIKLAMA
        '
        Me.TXT_ALTACIKLAMA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ALTACIKLAMA.Location = New System.Drawing.Point(0, 0)
        Me.TXT_ALTACIKLAMA.Name = "TXT_ALTACIKLAMA"
        Me.TXT_ALTACIKLAMA.Size = New System.Drawing.Size(223, 54)
        Me.TXT_ALTACIKLAMA.TabIndex = 0
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton2.Location = New System.Drawing.Point(742, 50)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton2.TabIndex = 52
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton1.Location = New System.Drawing.Point(742, 24)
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
        Me.IND.Location = New System.Drawing.Point(991, 3)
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
        'txtKurORJ
        '
        Me.txtKurORJ.EditValue = "1,0000"
        Me.txtKurORJ.Location = New System.Drawing.Point(848, 25)
        Me.txtKurORJ.Name = "txtKurORJ"
        Me.txtKurORJ.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKurORJ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKurORJ.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKurORJ.Properties.DisplayFormat.FormatString = "n4"
        Me.txtKurORJ.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurORJ.Properties.EditFormat.FormatString = "n4"
        Me.txtKurORJ.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurORJ.Properties.Mask.EditMask = "n4"
        Me.txtKurORJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtKurORJ.Size = New System.Drawing.Size(154, 20)
        Me.txtKurORJ.TabIndex = 13
        '
        'CARIIND
        '
        Me.CARIIND.AutoSize = True
        Me.CARIIND.Location = New System.Drawing.Point(6, 3)
        Me.CARIIND.Name = "CARIIND"
        Me.CARIIND.Size = New System.Drawing.Size(50, 13)
        Me.CARIIND.TabIndex = 42
        Me.CARIIND.Text = "CARIIND"
        Me.CARIIND.Visible = False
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
        Me.txtIslemTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtIslemTipi.Size = New System.Drawing.Size(154, 20)
        Me.txtIslemTipi.TabIndex = 14
        Me.txtIslemTipi.Visible = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl26.Location = New System.Drawing.Point(788, -96)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl26.TabIndex = 38
        Me.LabelControl26.Text = "İşlem Tipi :"
        Me.LabelControl26.Visible = False
        '
        'txtBelgeSeri
        '
        Me.txtBelgeSeri.EditValue = "CRB"
        Me.txtBelgeSeri.Location = New System.Drawing.Point(97, 76)
        Me.txtBelgeSeri.Name = "txtBelgeSeri"
        Me.txtBelgeSeri.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBelgeSeri.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBelgeSeri.Properties.MaxLength = 3
        Me.txtBelgeSeri.Size = New System.Drawing.Size(35, 20)
        Me.txtBelgeSeri.TabIndex = 2
        '
        'txtEvrakTipi
        '
        Me.txtEvrakTipi.EditValue = "Normal"
        Me.txtEvrakTipi.Location = New System.Drawing.Point(97, 24)
        Me.txtEvrakTipi.Name = "txtEvrakTipi"
        Me.txtEvrakTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtEvrakTipi.Properties.Items.AddRange(New Object() {"Normal", "İade"})
        Me.txtEvrakTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtEvrakTipi.Size = New System.Drawing.Size(160, 20)
        Me.txtEvrakTipi.TabIndex = 0
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl25.Location = New System.Drawing.Point(23, 27)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl25.TabIndex = 35
        Me.LabelControl25.Text = "* Evrak Tipi :"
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
        Me.txtBelgeTarihi.Location = New System.Drawing.Point(97, 50)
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
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl14.Location = New System.Drawing.Point(766, 27)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl14.TabIndex = 31
        Me.LabelControl14.Text = "Belge Kuru :"
        '
        'txtOK3
        '
        Me.txtOK3.Location = New System.Drawing.Point(584, 102)
        Me.txtOK3.Name = "txtOK3"
        Me.txtOK3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK3.Size = New System.Drawing.Size(159, 20)
        Me.txtOK3.TabIndex = 12
        '
        'txtOK2
        '
        Me.txtOK2.Location = New System.Drawing.Point(584, 76)
        Me.txtOK2.Name = "txtOK2"
        Me.txtOK2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK2.Size = New System.Drawing.Size(159, 20)
        Me.txtOK2.TabIndex = 11
        '
        'txtOK1
        '
        Me.txtOK1.Location = New System.Drawing.Point(584, 50)
        Me.txtOK1.Name = "txtOK1"
        Me.txtOK1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK1.Size = New System.Drawing.Size(159, 20)
        Me.txtOK1.TabIndex = 10
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Location = New System.Drawing.Point(513, 105)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 27
        Me.LabelControl11.Text = "Özel Kod 3 :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.Location = New System.Drawing.Point(513, 79)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "Özel Kod 2 :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl13.Location = New System.Drawing.Point(513, 53)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl13.TabIndex = 25
        Me.LabelControl13.Text = "Özel Kod 1 :"
        '
        'txtParaBirimi
        '
        Me.txtParaBirimi.Location = New System.Drawing.Point(97, 102)
        Me.txtParaBirimi.Name = "txtParaBirimi"
        Me.txtParaBirimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtParaBirimi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtParaBirimi.Size = New System.Drawing.Size(160, 20)
        Me.txtParaBirimi.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Location = New System.Drawing.Point(15, 105)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl10.TabIndex = 23
        Me.LabelControl10.Text = "* Para Birimi :"
        '
        'txtPersonelAdi
        '
        Me.txtPersonelAdi.Location = New System.Drawing.Point(584, 24)
        Me.txtPersonelAdi.Name = "txtPersonelAdi"
        Me.txtPersonelAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPersonelAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtPersonelAdi.Size = New System.Drawing.Size(159, 20)
        Me.txtPersonelAdi.TabIndex = 9
        '
        'txtKasa
        '
        Me.txtKasa.Location = New System.Drawing.Point(345, 103)
        Me.txtKasa.Name = "txtKasa"
        Me.txtKasa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKasa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtKasa.Size = New System.Drawing.Size(159, 20)
        Me.txtKasa.TabIndex = 8
        '
        'txtSube
        '
        Me.txtSube.Location = New System.Drawing.Point(345, 77)
        Me.txtSube.Name = "txtSube"
        Me.txtSube.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSube.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSube.Size = New System.Drawing.Size(159, 20)
        Me.txtSube.TabIndex = 7
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl9.Location = New System.Drawing.Point(510, 27)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Personel :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Location = New System.Drawing.Point(271, 106)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl7.TabIndex = 15
        Me.LabelControl7.Text = "* Kasa :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Location = New System.Drawing.Point(260, 80)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "* Şube && Depo :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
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
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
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
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.Location = New System.Drawing.Point(0, 79)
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
        Me.txtBelgeNo.Location = New System.Drawing.Point(131, 76)
        Me.txtBelgeNo.Name = "txtBelgeNo"
        Me.txtBelgeNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtBelgeNo.Size = New System.Drawing.Size(126, 20)
        Me.txtBelgeNo.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(9, 55)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "* Belge Tarihi :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(269, 54)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "* Cari Adı :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(269, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "* Cari Kodu :"
        '
        'txtCariKodu
        '
        Me.txtCariKodu.Location = New System.Drawing.Point(345, 25)
        Me.txtCariKodu.Name = "txtCariKodu"
        Me.txtCariKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCariKodu.Properties.ReadOnly = True
        Me.txtCariKodu.Size = New System.Drawing.Size(159, 20)
        Me.txtCariKodu.TabIndex = 5
        '
        'txtCariAdi
        '
        Me.txtCariAdi.Location = New System.Drawing.Point(345, 51)
        Me.txtCariAdi.Name = "txtCariAdi"
        Me.txtCariAdi.Properties.ReadOnly = True
        Me.txtCariAdi.Size = New System.Drawing.Size(159, 20)
        Me.txtCariAdi.TabIndex = 6
        '
        'btnKAPAT
        '
        Me.btnKAPAT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKAPAT.Location = New System.Drawing.Point(959, -25)
        Me.btnKAPAT.Name = "btnKAPAT"
        Me.btnKAPAT.Size = New System.Drawing.Size(49, 21)
        Me.btnKAPAT.TabIndex = 56
        Me.btnKAPAT.Text = "KAPAT"
        Me.btnKAPAT.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'IF_frmCariBordro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKAPAT
        Me.ClientSize = New System.Drawing.Size(1009, 535)
        Me.Controls.Add(Me.btnKAPAT)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1025, 574)
        Me.Name = "IF_frmCariBordro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Bordro"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.FATURAGRIDCONTROL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FATURAGRIDVIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTutar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatirSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDovizTutar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCHIslemTipi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtAnaToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TXT_ALTACIKLAMA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurORJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeSeri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeSeri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEvrakTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtKasa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSube.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCariKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCariAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
