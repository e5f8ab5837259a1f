Partial Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokKarti))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_IPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_KAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.IND = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_STOKTIPI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SSONSERINO = New System.Windows.Forms.Label()
        Me.SONSERINO = New System.Windows.Forms.Label()
        Me.ILCEKODU = New System.Windows.Forms.Label()
        Me.SEHIRKODU = New System.Windows.Forms.Label()
        Me.CARITIPIKODU = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBL_SECILENSEHIR = New System.Windows.Forms.Label()
        Me.btnStokKoduUret = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_MALINCINSI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_STOKKODU = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.CHCK_SIPVERILMESIN = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.CHCK_SIPALINMASIN = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_STOKDURUMU = New System.Windows.Forms.ComboBox()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtETicaretUrunu = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtTeraziMesajNo = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_KDVDEPARTMANI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_OPSIYON = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_PRIM = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_RAFOMRU = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_GARANTI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_TEMINSURESI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_URUNALTBASLIK = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_OZELKOD1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl40 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_OZELKOD5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_OZELKOD3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_OZELKOD2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_OZELKOD4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ISTIHBARAT = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RESIMLERGD = New DevExpress.XtraGrid.GridControl()
        Me.RESIMLERGW = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.TEMINEDILENFIRMAGD = New DevExpress.XtraGrid.GridControl()
        Me.TEMINEDILENFIRMAGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_TEFSIL = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_TEFEKLE = New DevExpress.XtraEditors.SimpleButton()
        Me.URUNKATEGORIGD = New DevExpress.XtraGrid.GridControl()
        Me.URUNKATEGORIGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BirimDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VarsayılanBirimOlarakSeçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_KATEGORI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_MARKA = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BENZERURUNGD = New DevExpress.XtraGrid.GridControl()
        Me.BENZERURUNGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUrunEkle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUrunSil = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.btnTumBirimleriGoster = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_AGIRLIK = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_YUKSEKLIK = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_EN = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl47 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_BOY = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl48 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_HACIM = New System.Windows.Forms.Label()
        Me.GroupControl49 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ALAN = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblBarkodHaneSayisi = New System.Windows.Forms.Label()
        Me.BarkodStatus = New System.Windows.Forms.PictureBox()
        Me.BarkodResim = New DevExpress.XtraEditors.BarCodeControl()
        Me.btnBarkodUret = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl50 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_BARKODSTD = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_BARKOD = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMaliyet = New DevExpress.XtraEditors.TextEdit()
        Me.btnHesapla = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl62 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_KARORANI3 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl57 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SATISFIYATI3PB = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXT_SATISFIYATI3 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl56 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SATISFIYATI2PB = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXT_SATISFIYATI2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl61 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_KARORANI2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl60 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_KARORANI1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_KDVDAHIL = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl59 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SATISKDVORANI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl52 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ALISFIYATIPB = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXT_ALISFIYATI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl53 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_BIRIMADI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl54 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_CARPAN = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl55 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SATISFIYATI1PB = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXT_SATISFIYATI1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl58 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ALISKDVORANI = New DevExpress.XtraEditors.TextEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.AKTARGD = New DevExpress.XtraGrid.GridControl()
        Me.AKTARGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.KATARIHI = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabFiyatBirim = New DevExpress.XtraTab.XtraTabPage()
        Me.tabStokBilgileri = New DevExpress.XtraTab.XtraTabPage()
        Me.tabBaglantilarFiltre = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlBaglantilarFiltre = New System.Windows.Forms.Panel()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SECENEKLER = New DevExpress.XtraEditors.ButtonEdit()
        Me.tabMuadilBarkodlar = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlMuadilBarkodlar = New System.Windows.Forms.Panel()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.MUADILBARKODGD = New DevExpress.XtraGrid.GridControl()
        Me.MUADILBARKODGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabTeminEdilenFirmalar = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlTeminEdilenFirmalar = New System.Windows.Forms.Panel()
        Me.tabBenzerUrunler = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlBenzerUrunler = New System.Windows.Forms.Panel()
        Me.tabGorselBilgiler = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlGorselBilgiler = New System.Windows.Forms.Panel()
        Me.tabETicaret = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAmazonUrunu = New DevExpress.XtraEditors.CheckEdit()
        Me.txtHepsiBuradaUrunu = New DevExpress.XtraEditors.CheckEdit()
        Me.txtGittiGidiyorUrunu = New DevExpress.XtraEditors.CheckEdit()
        Me.txtN11Urunu = New DevExpress.XtraEditors.CheckEdit()
        Me.tabN11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtN11IndirimKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtN11KategoriKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtN11Birimi = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtN11Secenekler = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtN11Indirim = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtN11Kategori = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtN11KargoSablonu = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.tabGG = New DevExpress.XtraEditors.GroupControl()
        Me.txtGGIndirimKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtGGIndirim = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtGGKategoriKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtGGKategori = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtGGBirimi = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGGSecenekler = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtGGKargoSablonu = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tabHB = New DevExpress.XtraEditors.GroupControl()
        Me.txtHBIndirimKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtHBIndirim = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtHBKategoriKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtHBKategori = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtHBBirimi = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHBSecenekler = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtHBKargoSablonu = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tabEPTT = New DevExpress.XtraEditors.GroupControl()
        Me.txtEPTTIndirimKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtEPTTIndirim = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtEPTTKategoriKodu = New DevExpress.XtraEditors.TextEdit()
        Me.txtEPTTKategori = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtEPTTBirimi = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEPTTSecenekler = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtEPTTKargoSablonu = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.KAYDETBUTONUAKTIF = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ŞablonaGöreÜretToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StokKodunaGöreÜretToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ETICSTOKAC = New System.Windows.Forms.Label()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtGTIP = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TXT_STOKTIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_MALINCINSI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_STOKKODU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.CHCK_SIPVERILMESIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.CHCK_SIPALINMASIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtETicaretUrunu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtTeraziMesajNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.TXT_KDVDEPARTMANI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.TXT_OPSIYON.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.TXT_PRIM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.TXT_RAFOMRU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.TXT_GARANTI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.TXT_TEMINSURESI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.TXT_URUNALTBASLIK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.TXT_OZELKOD1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.TXT_OZELKOD5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.TXT_OZELKOD3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.TXT_OZELKOD2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.TXT_OZELKOD4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TXT_ISTIHBARAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.RESIMLERGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RESIMLERGW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEMINEDILENFIRMAGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEMINEDILENFIRMAGW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.URUNKATEGORIGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.URUNKATEGORIGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.TXT_KATEGORI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.TXT_MARKA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BENZERURUNGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BENZERURUNGW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage12.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.TXT_AGIRLIK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.TXT_YUKSEKLIK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.TXT_EN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl47.SuspendLayout()
        CType(Me.TXT_BOY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl49.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.BarkodStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl50.SuspendLayout()
        CType(Me.TXT_BARKODSTD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.TXT_BARKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtMaliyet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl62.SuspendLayout()
        CType(Me.TXT_KARORANI3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl57.SuspendLayout()
        CType(Me.TXT_SATISFIYATI3PB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_SATISFIYATI3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl56.SuspendLayout()
        CType(Me.TXT_SATISFIYATI2PB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_SATISFIYATI2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl61.SuspendLayout()
        CType(Me.TXT_KARORANI2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl60, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl60.SuspendLayout()
        CType(Me.TXT_KARORANI1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.TXT_KDVDAHIL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl59.SuspendLayout()
        CType(Me.TXT_SATISKDVORANI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.TXT_ALISFIYATIPB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_ALISFIYATI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl53.SuspendLayout()
        CType(Me.TXT_BIRIMADI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl54.SuspendLayout()
        CType(Me.TXT_CARPAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl55.SuspendLayout()
        CType(Me.TXT_SATISFIYATI1PB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_SATISFIYATI1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl58.SuspendLayout()
        CType(Me.TXT_ALISKDVORANI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AKTARGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AKTARGW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabFiyatBirim.SuspendLayout()
        Me.tabStokBilgileri.SuspendLayout()
        Me.tabBaglantilarFiltre.SuspendLayout()
        Me.pnlBaglantilarFiltre.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.TXT_SECENEKLER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMuadilBarkodlar.SuspendLayout()
        Me.pnlMuadilBarkodlar.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.MUADILBARKODGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MUADILBARKODGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTeminEdilenFirmalar.SuspendLayout()
        Me.pnlTeminEdilenFirmalar.SuspendLayout()
        Me.tabBenzerUrunler.SuspendLayout()
        Me.pnlBenzerUrunler.SuspendLayout()
        Me.tabGorselBilgiler.SuspendLayout()
        Me.pnlGorselBilgiler.SuspendLayout()
        Me.tabETicaret.SuspendLayout()
        CType(Me.txtAmazonUrunu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHepsiBuradaUrunu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGittiGidiyorUrunu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtN11Urunu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabN11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabN11.SuspendLayout()
        CType(Me.txtN11IndirimKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtN11KategoriKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtN11Birimi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtN11Secenekler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtN11Indirim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtN11Kategori.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtN11KargoSablonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabGG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGG.SuspendLayout()
        CType(Me.txtGGIndirimKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGGIndirim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGGKategoriKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGGKategori.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGGBirimi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGGSecenekler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGGKargoSablonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabHB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHB.SuspendLayout()
        CType(Me.txtHBIndirimKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHBIndirim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHBKategoriKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHBKategori.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHBBirimi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHBSecenekler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHBKargoSablonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabEPTT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEPTT.SuspendLayout()
        CType(Me.txtEPTTIndirimKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEPTTIndirim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEPTTKategoriKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEPTTKategori.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEPTTBirimi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEPTTSecenekler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEPTTKargoSablonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtGTIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.SimpleButton22)
        Me.GroupControl1.Controls.Add(Me.BTN_IPTAL)
        Me.GroupControl1.Controls.Add(Me.BTN_KAYDET)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 536)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(808, 58)
        Me.GroupControl1.TabIndex = 42
        Me.GroupControl1.Text = "GroupControl1"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Enabled = False
        Me.SimpleButton22.ImageOptions.Image = CType(resources.GetObject("SimpleButton22.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton22.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton22.Location = New System.Drawing.Point(550, 5)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(125, 48)
        Me.SimpleButton22.TabIndex = 45
        Me.SimpleButton22.Text = "&Yazdır"
        Me.SimpleButton22.Visible = False
        '
        'BTN_IPTAL
        '
        Me.BTN_IPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_IPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTN_IPTAL.ImageOptions.Image = CType(resources.GetObject("BTN_IPTAL.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_IPTAL.Location = New System.Drawing.Point(5, 5)
        Me.BTN_IPTAL.Name = "BTN_IPTAL"
        Me.BTN_IPTAL.Size = New System.Drawing.Size(125, 48)
        Me.BTN_IPTAL.TabIndex = 44
        Me.BTN_IPTAL.Text = "İptal"
        '
        'BTN_KAYDET
        '
        Me.BTN_KAYDET.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_KAYDET.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BTN_KAYDET.Appearance.Options.UseFont = True
        Me.BTN_KAYDET.Enabled = False
        Me.BTN_KAYDET.ImageOptions.Image = CType(resources.GetObject("BTN_KAYDET.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_KAYDET.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BTN_KAYDET.Location = New System.Drawing.Point(678, 5)
        Me.BTN_KAYDET.Name = "BTN_KAYDET"
        Me.BTN_KAYDET.Size = New System.Drawing.Size(125, 48)
        Me.BTN_KAYDET.TabIndex = 43
        Me.BTN_KAYDET.Text = "&Kaydet"
        '
        'IND
        '
        Me.IND.AutoSize = True
        Me.IND.Location = New System.Drawing.Point(798, -4)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(13, 13)
        Me.IND.TabIndex = 49
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl2.Controls.Add(Me.TXT_STOKTIPI)
        Me.GroupControl2.Controls.Add(Me.SSONSERINO)
        Me.GroupControl2.Controls.Add(Me.SONSERINO)
        Me.GroupControl2.Controls.Add(Me.ILCEKODU)
        Me.GroupControl2.Controls.Add(Me.SEHIRKODU)
        Me.GroupControl2.Controls.Add(Me.CARITIPIKODU)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.LBL_SECILENSEHIR)
        Me.GroupControl2.Controls.Add(Me.btnStokKoduUret)
        Me.GroupControl2.Controls.Add(Me.TXT_MALINCINSI)
        Me.GroupControl2.Controls.Add(Me.LabelControl28)
        Me.GroupControl2.Controls.Add(Me.TXT_STOKKODU)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(807, 77)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TXT_STOKTIPI
        '
        Me.TXT_STOKTIPI.Location = New System.Drawing.Point(87, 15)
        Me.TXT_STOKTIPI.Name = "TXT_STOKTIPI"
        Me.TXT_STOKTIPI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_STOKTIPI.Properties.Appearance.Options.UseFont = True
        Me.TXT_STOKTIPI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_STOKTIPI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_STOKTIPI.Size = New System.Drawing.Size(165, 20)
        Me.TXT_STOKTIPI.TabIndex = 0
        '
        'SSONSERINO
        '
        Me.SSONSERINO.AutoSize = True
        Me.SSONSERINO.Location = New System.Drawing.Point(937, 6)
        Me.SSONSERINO.Name = "SSONSERINO"
        Me.SSONSERINO.Size = New System.Drawing.Size(38, 13)
        Me.SSONSERINO.TabIndex = 63
        Me.SSONSERINO.Text = "Label5"
        Me.SSONSERINO.Visible = False
        '
        'SONSERINO
        '
        Me.SONSERINO.AutoSize = True
        Me.SONSERINO.Location = New System.Drawing.Point(931, 58)
        Me.SONSERINO.Name = "SONSERINO"
        Me.SONSERINO.Size = New System.Drawing.Size(38, 13)
        Me.SONSERINO.TabIndex = 62
        Me.SONSERINO.Text = "Label8"
        Me.SONSERINO.Visible = False
        '
        'ILCEKODU
        '
        Me.ILCEKODU.AutoSize = True
        Me.ILCEKODU.Location = New System.Drawing.Point(931, 45)
        Me.ILCEKODU.Name = "ILCEKODU"
        Me.ILCEKODU.Size = New System.Drawing.Size(38, 13)
        Me.ILCEKODU.TabIndex = 61
        Me.ILCEKODU.Text = "Label7"
        Me.ILCEKODU.Visible = False
        '
        'SEHIRKODU
        '
        Me.SEHIRKODU.AutoSize = True
        Me.SEHIRKODU.Location = New System.Drawing.Point(931, 31)
        Me.SEHIRKODU.Name = "SEHIRKODU"
        Me.SEHIRKODU.Size = New System.Drawing.Size(38, 13)
        Me.SEHIRKODU.TabIndex = 60
        Me.SEHIRKODU.Text = "Label6"
        Me.SEHIRKODU.Visible = False
        '
        'CARITIPIKODU
        '
        Me.CARITIPIKODU.AutoSize = True
        Me.CARITIPIKODU.Location = New System.Drawing.Point(931, 18)
        Me.CARITIPIKODU.Name = "CARITIPIKODU"
        Me.CARITIPIKODU.Size = New System.Drawing.Size(38, 13)
        Me.CARITIPIKODU.TabIndex = 59
        Me.CARITIPIKODU.Text = "Label5"
        Me.CARITIPIKODU.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(12, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 12)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "*"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(261, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 12)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "*"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(18, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 12)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "*"
        '
        'LBL_SECILENSEHIR
        '
        Me.LBL_SECILENSEHIR.AutoSize = True
        Me.LBL_SECILENSEHIR.Location = New System.Drawing.Point(929, 2)
        Me.LBL_SECILENSEHIR.Name = "LBL_SECILENSEHIR"
        Me.LBL_SECILENSEHIR.Size = New System.Drawing.Size(100, 13)
        Me.LBL_SECILENSEHIR.TabIndex = 55
        Me.LBL_SECILENSEHIR.Text = "LBL_SECILENSEHIR"
        Me.LBL_SECILENSEHIR.Visible = False
        '
        'btnStokKoduUret
        '
        Me.btnStokKoduUret.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnStokKoduUret.ImageOptions.Image = CType(resources.GetObject("btnStokKoduUret.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStokKoduUret.Location = New System.Drawing.Point(657, 14)
        Me.btnStokKoduUret.Name = "btnStokKoduUret"
        Me.btnStokKoduUret.Size = New System.Drawing.Size(137, 21)
        Me.btnStokKoduUret.TabIndex = 6
        Me.btnStokKoduUret.Text = "Otomatik Kod Üret"
        '
        'TXT_MALINCINSI
        '
        Me.TXT_MALINCINSI.Location = New System.Drawing.Point(87, 42)
        Me.TXT_MALINCINSI.Name = "TXT_MALINCINSI"
        Me.TXT_MALINCINSI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_MALINCINSI.Properties.Appearance.Options.UseFont = True
        Me.TXT_MALINCINSI.Size = New System.Drawing.Size(707, 20)
        Me.TXT_MALINCINSI.TabIndex = 6
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(25, 45)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl28.TabIndex = 8
        Me.LabelControl28.Text = "Malın Cinsi :"
        '
        'TXT_STOKKODU
        '
        Me.TXT_STOKKODU.Location = New System.Drawing.Point(338, 15)
        Me.TXT_STOKKODU.Name = "TXT_STOKKODU"
        Me.TXT_STOKKODU.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_STOKKODU.Properties.Appearance.Options.UseFont = True
        Me.TXT_STOKKODU.Size = New System.Drawing.Size(313, 20)
        Me.TXT_STOKKODU.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(277, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Stok Kodu :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(34, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Stok Tipi :"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.GroupControl28)
        Me.GroupBox5.Controls.Add(Me.GroupControl27)
        Me.GroupBox5.Controls.Add(Me.GroupControl29)
        Me.GroupBox5.Controls.Add(Me.GroupControl6)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Location = New System.Drawing.Point(5, 351)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(617, 76)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'GroupControl28
        '
        Me.GroupControl28.Controls.Add(Me.CHCK_SIPVERILMESIN)
        Me.GroupControl28.Location = New System.Drawing.Point(15, 20)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.ShowCaption = False
        Me.GroupControl28.Size = New System.Drawing.Size(151, 40)
        Me.GroupControl28.TabIndex = 15
        Me.GroupControl28.Text = "Sipariş Verilmesin"
        '
        'CHCK_SIPVERILMESIN
        '
        Me.CHCK_SIPVERILMESIN.Location = New System.Drawing.Point(5, 5)
        Me.CHCK_SIPVERILMESIN.Name = "CHCK_SIPVERILMESIN"
        Me.CHCK_SIPVERILMESIN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CHCK_SIPVERILMESIN.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.CHCK_SIPVERILMESIN.Properties.Appearance.Options.UseFont = True
        Me.CHCK_SIPVERILMESIN.Properties.Appearance.Options.UseForeColor = True
        Me.CHCK_SIPVERILMESIN.Properties.AutoHeight = False
        Me.CHCK_SIPVERILMESIN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CHCK_SIPVERILMESIN.Properties.Caption = "Sipariş Verilmesin"
        Me.CHCK_SIPVERILMESIN.Size = New System.Drawing.Size(140, 30)
        Me.CHCK_SIPVERILMESIN.TabIndex = 19
        '
        'GroupControl27
        '
        Me.GroupControl27.Controls.Add(Me.CHCK_SIPALINMASIN)
        Me.GroupControl27.Location = New System.Drawing.Point(172, 20)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.ShowCaption = False
        Me.GroupControl27.Size = New System.Drawing.Size(146, 40)
        Me.GroupControl27.TabIndex = 16
        Me.GroupControl27.Text = "Sipariş Verilmesin"
        '
        'CHCK_SIPALINMASIN
        '
        Me.CHCK_SIPALINMASIN.Location = New System.Drawing.Point(5, 5)
        Me.CHCK_SIPALINMASIN.Name = "CHCK_SIPALINMASIN"
        Me.CHCK_SIPALINMASIN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CHCK_SIPALINMASIN.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.CHCK_SIPALINMASIN.Properties.Appearance.Options.UseFont = True
        Me.CHCK_SIPALINMASIN.Properties.Appearance.Options.UseForeColor = True
        Me.CHCK_SIPALINMASIN.Properties.AutoHeight = False
        Me.CHCK_SIPALINMASIN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CHCK_SIPALINMASIN.Properties.Caption = "Sipariş Alınmasın"
        Me.CHCK_SIPALINMASIN.Size = New System.Drawing.Size(136, 30)
        Me.CHCK_SIPALINMASIN.TabIndex = 18
        '
        'GroupControl29
        '
        Me.GroupControl29.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl29.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl29.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl29.CaptionLocation = DevExpress.Utils.Locations.Right
        Me.GroupControl29.Controls.Add(Me.TXT_STOKDURUMU)
        Me.GroupControl29.Enabled = False
        Me.GroupControl29.Location = New System.Drawing.Point(480, 20)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(124, 40)
        Me.GroupControl29.TabIndex = 17
        Me.GroupControl29.Text = "Stok Durumu"
        '
        'TXT_STOKDURUMU
        '
        Me.TXT_STOKDURUMU.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_STOKDURUMU.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TXT_STOKDURUMU.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
