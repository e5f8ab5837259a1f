Partial Class IF_frmCariKart
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmCariKart))
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SERMAYE = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_MERSISNO = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_TICARETSICILNO = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_VERGIHESAPNO = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_VERGIDAIRESI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_WEBSITE = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_EPOSTA = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_FAKS = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_2TELEFON = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_1TELEFON = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_GSM = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_YETKILIADI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SEVKADRESI = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_FATURAADRESI = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_PARABIRIMI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ISTIHBARAT = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_OZELKOD3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_OZELKOD2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_OZELKOD1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.CHCK_IZINVERME = New System.Windows.Forms.CheckBox()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_PLASIYER = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_GECIKMEFAIZI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_OPSIYON = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ISKONTO3 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ISKONTO2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ISKONTO1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.CHCK_UYAR = New System.Windows.Forms.CheckBox()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_TEMINATLIHESAPLIMITI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ACIKHESAPLIMITI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BTN_IPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_KAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ILCE = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXT_SEHIR = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXT_CARITIPI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SSONSERINO = New System.Windows.Forms.Label()
        Me.SONSERINO = New System.Windows.Forms.Label()
        Me.ILCEKODU = New System.Windows.Forms.Label()
        Me.SEHIRKODU = New System.Windows.Forms.Label()
        Me.CARITIPIKODU = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBL_SECILENSEHIR = New System.Windows.Forms.Label()
        Me.BTN_FIRMAKODUURET = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_FIRMAUNVANI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.TXT_FIRMAKODU = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.KODURETBUTONU = New System.Windows.Forms.Timer(Me.components)
        Me.FIRMATIPLERIGRID = New DevExpress.XtraGrid.GridControl()
        Me.FIRMATIPIGRIDVIEW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SEHIRLERGRID = New DevExpress.XtraGrid.GridControl()
        Me.SEHIRLERGRIDVIEW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.KODYOKISE = New System.Windows.Forms.Timer(Me.components)
        Me.txtWEBIND = New System.Windows.Forms.Label()
        Me.KAYDETBUTONAKTIF = New System.Windows.Forms.Timer(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_DURUM = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl()
        Me.txtefaturaTeslimTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtefaturaAlias = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.txtefaturaBelgeTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.KAYDETBUTONU = New System.Windows.Forms.Timer(Me.components)
        Me.ETICARETMI = New System.Windows.Forms.Label()
        Me.IND = New System.Windows.Forms.Label()
        Me.txtUlke = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.TXT_SERMAYE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.TXT_MERSISNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.TXT_TICARETSICILNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.TXT_VERGIHESAPNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.TXT_VERGIDAIRESI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.TXT_WEBSITE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.TXT_EPOSTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.TXT_FAKS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.TXT_2TELEFON.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.TXT_1TELEFON.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.TXT_GSM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.TXT_YETKILIADI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TXT_SEVKADRESI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TXT_FATURAADRESI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.TXT_PARABIRIMI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.TXT_ISTIHBARAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.TXT_OZELKOD3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.TXT_OZELKOD2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.TXT_OZELKOD1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.TXT_PLASIYER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.TXT_GECIKMEFAIZI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.TXT_OPSIYON.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.TXT_ISKONTO3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.TXT_ISKONTO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.TXT_ISKONTO1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.TXT_TEMINATLIHESAPLIMITI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.TXT_ACIKHESAPLIMITI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TXT_ILCE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_SEHIR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_CARITIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_FIRMAUNVANI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TXT_FIRMAKODU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIRMATIPLERIGRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FIRMATIPIGRIDVIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEHIRLERGRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEHIRLERGRIDVIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.TXT_DURUM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.txtefaturaTeslimTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtefaturaAlias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtefaturaBelgeTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUlke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.TXT_SERMAYE)
        Me.GroupControl17.Location = New System.Drawing.Point(370, 324)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(185, 42)
        Me.GroupControl17.TabIndex = 24
        Me.GroupControl17.Text = "Sermaye :"
        '
        'TXT_SERMAYE
        '
        Me.TXT_SERMAYE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_SERMAYE.EditValue = "0"
        Me.TXT_SERMAYE.Location = New System.Drawing.Point(2, 20)
        Me.TXT_SERMAYE.Name = "TXT_SERMAYE"
        Me.TXT_SERMAYE.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_SERMAYE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_SERMAYE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_SERMAYE.Properties.Mask.EditMask = "n"
        Me.TXT_SERMAYE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_SERMAYE.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_SERMAYE.Properties.MaxLength = 15
        Me.TXT_SERMAYE.Size = New System.Drawing.Size(181, 20)
        Me.TXT_SERMAYE.TabIndex = 16
        '
        'GroupControl18
        '
        Me.GroupControl18.Controls.Add(Me.TXT_MERSISNO)
        Me.GroupControl18.Location = New System.Drawing.Point(189, 324)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(179, 42)
        Me.GroupControl18.TabIndex = 23
        Me.GroupControl18.Text = "Mersis No :"
        '
        'TXT_MERSISNO
        '
        Me.TXT_MERSISNO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_MERSISNO.Location = New System.Drawing.Point(2, 20)
        Me.TXT_MERSISNO.Name = "TXT_MERSISNO"
        Me.TXT_MERSISNO.Size = New System.Drawing.Size(175, 20)
        Me.TXT_MERSISNO.TabIndex = 6
        '
        'GroupControl19
        '
        Me.GroupControl19.Controls.Add(Me.TXT_TICARETSICILNO)
        Me.GroupControl19.Location = New System.Drawing.Point(6, 324)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(181, 42)
        Me.GroupControl19.TabIndex = 22
        Me.GroupControl19.Text = "Ticaret Sicil No :"
        '
        'TXT_TICARETSICILNO
        '
        Me.TXT_TICARETSICILNO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_TICARETSICILNO.Location = New System.Drawing.Point(2, 20)
        Me.TXT_TICARETSICILNO.Name = "TXT_TICARETSICILNO"
        Me.TXT_TICARETSICILNO.Size = New System.Drawing.Size(177, 20)
        Me.TXT_TICARETSICILNO.TabIndex = 5
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.TXT_VERGIHESAPNO)
        Me.GroupControl12.Controls.Add(Me.SimpleButton5)
        Me.GroupControl12.Location = New System.Drawing.Point(285, 8)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(270, 42)
        Me.GroupControl12.TabIndex = 9
        Me.GroupControl12.Text = "Vergi Hesap No :"
        '
        'TXT_VERGIHESAPNO
        '
        Me.TXT_VERGIHESAPNO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_VERGIHESAPNO.Location = New System.Drawing.Point(2, 20)
        Me.TXT_VERGIHESAPNO.Name = "TXT_VERGIHESAPNO"
        Me.TXT_VERGIHESAPNO.Properties.MaxLength = 11
        Me.TXT_VERGIHESAPNO.Size = New System.Drawing.Size(199, 20)
        Me.TXT_VERGIHESAPNO.TabIndex = 2
        '
        'SimpleButton5
        '
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(201, 20)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(67, 20)
        Me.SimpleButton5.TabIndex = 3
        Me.SimpleButton5.Text = "Sorgula"
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.TXT_VERGIDAIRESI)
        Me.GroupControl13.Location = New System.Drawing.Point(6, 8)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(273, 42)
        Me.GroupControl13.TabIndex = 8
        Me.GroupControl13.Text = "Vergi Dairesi :"
        '
        'TXT_VERGIDAIRESI
        '
        Me.TXT_VERGIDAIRESI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_VERGIDAIRESI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_VERGIDAIRESI.Name = "TXT_VERGIDAIRESI"
        Me.TXT_VERGIDAIRESI.Size = New System.Drawing.Size(269, 20)
        Me.TXT_VERGIDAIRESI.TabIndex = 0
        '
        'GroupControl15
        '
        Me.GroupControl15.Controls.Add(Me.TXT_WEBSITE)
        Me.GroupControl15.Location = New System.Drawing.Point(6, 272)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(549, 43)
        Me.GroupControl15.TabIndex = 20
        Me.GroupControl15.Text = "Website :"
        '
        'TXT_WEBSITE
        '
        Me.TXT_WEBSITE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_WEBSITE.Location = New System.Drawing.Point(2, 20)
        Me.TXT_WEBSITE.Name = "TXT_WEBSITE"
        Me.TXT_WEBSITE.Size = New System.Drawing.Size(545, 20)
        Me.TXT_WEBSITE.TabIndex = 5
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.TXT_EPOSTA)
        Me.GroupControl16.Location = New System.Drawing.Point(370, 220)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(185, 43)
        Me.GroupControl16.TabIndex = 19
        Me.GroupControl16.Text = "E-Posta :"
        '
        'TXT_EPOSTA
        '
        Me.TXT_EPOSTA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_EPOSTA.Location = New System.Drawing.Point(2, 20)
        Me.TXT_EPOSTA.Name = "TXT_EPOSTA"
        Me.TXT_EPOSTA.Size = New System.Drawing.Size(181, 20)
        Me.TXT_EPOSTA.TabIndex = 4
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.TXT_FAKS)
        Me.GroupControl8.Location = New System.Drawing.Point(370, 168)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(185, 42)
        Me.GroupControl8.TabIndex = 15
        Me.GroupControl8.Text = "Faks :"
        '
        'TXT_FAKS
        '
        Me.TXT_FAKS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_FAKS.Location = New System.Drawing.Point(2, 20)
        Me.TXT_FAKS.Name = "TXT_FAKS"
        Me.TXT_FAKS.Properties.Mask.EditMask = "0(000)000 00 00"
        Me.TXT_FAKS.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_FAKS.Properties.MaxLength = 15
        Me.TXT_FAKS.Size = New System.Drawing.Size(181, 20)
        Me.TXT_FAKS.TabIndex = 7
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.TXT_2TELEFON)
        Me.GroupControl9.Location = New System.Drawing.Point(189, 168)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(179, 42)
        Me.GroupControl9.TabIndex = 14
        Me.GroupControl9.Text = "2. Telefon :"
        '
        'TXT_2TELEFON
        '
        Me.TXT_2TELEFON.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_2TELEFON.Location = New System.Drawing.Point(2, 20)
        Me.TXT_2TELEFON.Name = "TXT_2TELEFON"
        Me.TXT_2TELEFON.Properties.Mask.EditMask = "0(000)000 00 00"
        Me.TXT_2TELEFON.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_2TELEFON.Properties.MaxLength = 15
        Me.TXT_2TELEFON.Size = New System.Drawing.Size(175, 20)
        Me.TXT_2TELEFON.TabIndex = 6
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.TXT_1TELEFON)
        Me.GroupControl10.Location = New System.Drawing.Point(6, 168)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(181, 42)
        Me.GroupControl10.TabIndex = 13
        Me.GroupControl10.Text = "1. Telefon :"
        '
        'TXT_1TELEFON
        '
        Me.TXT_1TELEFON.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_1TELEFON.Location = New System.Drawing.Point(2, 20)
        Me.TXT_1TELEFON.Name = "TXT_1TELEFON"
        Me.TXT_1TELEFON.Properties.Mask.EditMask = "0(000)000 00 00"
        Me.TXT_1TELEFON.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_1TELEFON.Properties.MaxLength = 15
        Me.TXT_1TELEFON.Size = New System.Drawing.Size(177, 20)
        Me.TXT_1TELEFON.TabIndex = 5
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.TXT_GSM)
        Me.GroupControl7.Location = New System.Drawing.Point(189, 220)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(179, 42)
        Me.GroupControl7.TabIndex = 18
        Me.GroupControl7.Text = "GSM :"
        '
        'TXT_GSM
        '
        Me.TXT_GSM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_GSM.Location = New System.Drawing.Point(2, 20)
        Me.TXT_GSM.Name = "TXT_GSM"
        Me.TXT_GSM.Properties.Mask.EditMask = "0(000)000 00 00"
        Me.TXT_GSM.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_GSM.Properties.MaxLength = 15
        Me.TXT_GSM.Size = New System.Drawing.Size(175, 20)
        Me.TXT_GSM.TabIndex = 10
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.TXT_YETKILIADI)
        Me.GroupControl5.Location = New System.Drawing.Point(6, 220)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(181, 42)
        Me.GroupControl5.TabIndex = 16
        Me.GroupControl5.Text = "Yetkili Ad Soyad :"
        '
        'TXT_YETKILIADI
        '
        Me.TXT_YETKILIADI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_YETKILIADI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_YETKILIADI.Name = "TXT_YETKILIADI"
        Me.TXT_YETKILIADI.Size = New System.Drawing.Size(177, 20)
        Me.TXT_YETKILIADI.TabIndex = 3
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.TXT_SEVKADRESI)
        Me.GroupControl4.Location = New System.Drawing.Point(285, 59)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(270, 103)
        Me.GroupControl4.TabIndex = 12
        Me.GroupControl4.Text = "Sevk Adresi"
        '
        'TXT_SEVKADRESI
        '
        Me.TXT_SEVKADRESI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_SEVKADRESI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_SEVKADRESI.Name = "TXT_SEVKADRESI"
        Me.TXT_SEVKADRESI.Size = New System.Drawing.Size(266, 81)
        Me.TXT_SEVKADRESI.TabIndex = 2
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.TXT_FATURAADRESI)
        Me.GroupControl3.Location = New System.Drawing.Point(6, 59)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(273, 103)
        Me.GroupControl3.TabIndex = 11
        Me.GroupControl3.Text = "Fatura Adresi"
        '
        'TXT_FATURAADRESI
        '
        Me.TXT_FATURAADRESI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_FATURAADRESI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_FATURAADRESI.Name = "TXT_FATURAADRESI"
        Me.TXT_FATURAADRESI.Size = New System.Drawing.Size(269, 81)
        Me.TXT_FATURAADRESI.TabIndex = 1
        '
        'GroupControl34
        '
        Me.GroupControl34.Controls.Add(Me.TXT_PARABIRIMI)
        Me.GroupControl34.Location = New System.Drawing.Point(6, 320)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(177, 42)
        Me.GroupControl34.TabIndex = 39
        Me.GroupControl34.Text = "Para Birimi :"
        '
        'TXT_PARABIRIMI
        '
        Me.TXT_PARABIRIMI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_PARABIRIMI.EditValue = "TL"
        Me.TXT_PARABIRIMI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_PARABIRIMI.Name = "TXT_PARABIRIMI"
        Me.TXT_PARABIRIMI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_PARABIRIMI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_PARABIRIMI.Size = New System.Drawing.Size(173, 20)
        Me.TXT_PARABIRIMI.TabIndex = 1
        '
        'GroupControl33
        '
        Me.GroupControl33.Controls.Add(Me.TXT_ISTIHBARAT)
        Me.GroupControl33.Location = New System.Drawing.Point(6, 211)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(549, 103)
        Me.GroupControl33.TabIndex = 38
        Me.GroupControl33.Text = "Açıklama :"
        '
        'TXT_ISTIHBARAT
        '
        Me.TXT_ISTIHBARAT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ISTIHBARAT.Location = New System.Drawing.Point(2, 20)
        Me.TXT_ISTIHBARAT.Name = "TXT_ISTIHBARAT"
        Me.TXT_ISTIHBARAT.Size = New System.Drawing.Size(545, 81)
        Me.TXT_ISTIHBARAT.TabIndex = 1
        '
        'GroupControl30
        '
        Me.GroupControl30.Controls.Add(Me.TXT_OZELKOD3)
        Me.GroupControl30.Controls.Add(Me.SimpleButton1)
        Me.GroupControl30.Location = New System.Drawing.Point(366, 161)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(189, 42)
        Me.GroupControl30.TabIndex = 37
        Me.GroupControl30.Text = "Özel Kod 3 (S) :"
        '
        'TXT_OZELKOD3
        '
        Me.TXT_OZELKOD3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_OZELKOD3.Location = New System.Drawing.Point(2, 20)
        Me.TXT_OZELKOD3.Name = "TXT_OZELKOD3"
        Me.TXT_OZELKOD3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD3.Size = New System.Drawing.Size(163, 20)
        Me.TXT_OZELKOD3.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(165, 20)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton1.TabIndex = 1
        '
        'GroupControl31
        '
        Me.GroupControl31.Controls.Add(Me.TXT_OZELKOD2)
        Me.GroupControl31.Controls.Add(Me.SimpleButton3)
        Me.GroupControl31.Location = New System.Drawing.Point(185, 161)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(179, 42)
        Me.GroupControl31.TabIndex = 36
        Me.GroupControl31.Text = "Özel Kod 2 :"
        '
        'TXT_OZELKOD2
        '
        Me.TXT_OZELKOD2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_OZELKOD2.Location = New System.Drawing.Point(2, 20)
        Me.TXT_OZELKOD2.Name = "TXT_OZELKOD2"
        Me.TXT_OZELKOD2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_OZELKOD2.Size = New System.Drawing.Size(153, 20)
        Me.TXT_OZELKOD2.TabIndex = 0
        '
        'SimpleButton3
        '
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.Location = New System.Drawing.Point(155, 20)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton3.TabIndex = 1
        '
        'GroupControl32
        '
        Me.GroupControl32.Controls.Add(Me.TXT_OZELKOD1)
        Me.GroupControl32.Controls.Add(Me.SimpleButton4)
        Me.GroupControl32.Location = New System.Drawing.Point(6, 161)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(177, 42)
        Me.GroupControl32.TabIndex = 35
        Me.GroupControl32.Text = "Özel Kod 1 :"
        '
        'TXT_OZELKOD1
        '
        Me.TXT_OZELKOD1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_OZELKOD1.Location = New System.Drawing.Point(2, 20)
        Me.TXT_OZELKOD1.Name = "TXT_OZELKOD1"
        Me.TXT_OZELKOD1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_OZELKOD1.Size = New System.Drawing.Size(151, 20)
        Me.TXT_OZELKOD1.TabIndex = 0
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.Location = New System.Drawing.Point(153, 20)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton4.TabIndex = 1
        '
        'GroupControl29
        '
        Me.GroupControl29.Controls.Add(Me.CHCK_IZINVERME)
        Me.GroupControl29.Location = New System.Drawing.Point(459, 9)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(96, 42)
        Me.GroupControl29.TabIndex = 28
        Me.GroupControl29.Text = "İzin Verme"
        '
        'CHCK_IZINVERME
        '
        Me.CHCK_IZINVERME.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CHCK_IZINVERME.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CHCK_IZINVERME.Location = New System.Drawing.Point(2, 20)
        Me.CHCK_IZINVERME.Name = "CHCK_IZINVERME"
        Me.CHCK_IZINVERME.Size = New System.Drawing.Size(92, 20)
        Me.CHCK_IZINVERME.TabIndex = 2
        Me.CHCK_IZINVERME.UseVisualStyleBackColor = True
        '
        'GroupControl20
        '
        Me.GroupControl20.Controls.Add(Me.TXT_PLASIYER)
        Me.GroupControl20.Controls.Add(Me.SimpleButton2)
        Me.GroupControl20.Location = New System.Drawing.Point(366, 109)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(189, 42)
        Me.GroupControl20.TabIndex = 34
        Me.GroupControl20.Text = "Personel :"
        '
        'TXT_PLASIYER
        '
        Me.TXT_PLASIYER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_PLASIYER.Location = New System.Drawing.Point(2, 20)
        Me.TXT_PLASIYER.Name = "TXT_PLASIYER"
        Me.TXT_PLASIYER.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_PLASIYER.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_PLASIYER.Size = New System.Drawing.Size(163, 20)
        Me.TXT_PLASIYER.TabIndex = 0
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.Location = New System.Drawing.Point(165, 20)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton2.TabIndex = 1
        '
        'GroupControl21
        '
        Me.GroupControl21.Controls.Add(Me.TXT_GECIKMEFAIZI)
        Me.GroupControl21.Location = New System.Drawing.Point(185, 109)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(179, 42)
        Me.GroupControl21.TabIndex = 33
        Me.GroupControl21.Text = "Gecikme Faizi :"
        '
        'TXT_GECIKMEFAIZI
        '
        Me.TXT_GECIKMEFAIZI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_GECIKMEFAIZI.EditValue = "0"
        Me.TXT_GECIKMEFAIZI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_GECIKMEFAIZI.Name = "TXT_GECIKMEFAIZI"
        Me.TXT_GECIKMEFAIZI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_GECIKMEFAIZI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_GECIKMEFAIZI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_GECIKMEFAIZI.Properties.Mask.EditMask = "f"
        Me.TXT_GECIKMEFAIZI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_GECIKMEFAIZI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_GECIKMEFAIZI.Properties.MaxLength = 5
        Me.TXT_GECIKMEFAIZI.Size = New System.Drawing.Size(175, 20)
        Me.TXT_GECIKMEFAIZI.TabIndex = 0
        '
        'GroupControl22
        '
        Me.GroupControl22.Controls.Add(Me.TXT_OPSIYON)
        Me.GroupControl22.Location = New System.Drawing.Point(6, 109)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(177, 42)
        Me.GroupControl22.TabIndex = 32
        Me.GroupControl22.Text = "Opsiyon :"
        '
        'TXT_OPSIYON
        '
        Me.TXT_OPSIYON.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_OPSIYON.EditValue = "0"
        Me.TXT_OPSIYON.Location = New System.Drawing.Point(2, 20)
        Me.TXT_OPSIYON.Name = "TXT_OPSIYON"
        Me.TXT_OPSIYON.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_OPSIYON.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXT_OPSIYON.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_OPSIYON.Properties.Mask.EditMask = "d"
        Me.TXT_OPSIYON.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_OPSIYON.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_OPSIYON.Properties.MaxLength = 3
        Me.TXT_OPSIYON.Size = New System.Drawing.Size(173, 20)
        Me.TXT_OPSIYON.TabIndex = 0
        '
        'GroupControl23
        '
        Me.GroupControl23.Controls.Add(Me.TXT_ISKONTO3)
        Me.GroupControl23.Location = New System.Drawing.Point(366, 59)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(189, 42)
        Me.GroupControl23.TabIndex = 31
        Me.GroupControl23.Text = "İskonto 3 :"
        '
        'TXT_ISKONTO3
        '
        Me.TXT_ISKONTO3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ISKONTO3.EditValue = "0"
        Me.TXT_ISKONTO3.Location = New System.Drawing.Point(2, 20)
        Me.TXT_ISKONTO3.Name = "TXT_ISKONTO3"
        Me.TXT_ISKONTO3.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_ISKONTO3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_ISKONTO3.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_ISKONTO3.Properties.Mask.EditMask = "f"
        Me.TXT_ISKONTO3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_ISKONTO3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_ISKONTO3.Properties.MaxLength = 5
        Me.TXT_ISKONTO3.Size = New System.Drawing.Size(185, 20)
        Me.TXT_ISKONTO3.TabIndex = 0
        '
        'GroupControl24
        '
        Me.GroupControl24.Controls.Add(Me.TXT_ISKONTO2)
        Me.GroupControl24.Location = New System.Drawing.Point(185, 59)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(179, 42)
        Me.GroupControl24.TabIndex = 30
        Me.GroupControl24.Text = "İskonto 2 :"
        '
        'TXT_ISKONTO2
        '
        Me.TXT_ISKONTO2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ISKONTO2.EditValue = "0"
        Me.TXT_ISKONTO2.Location = New System.Drawing.Point(2, 20)
        Me.TXT_ISKONTO2.Name = "TXT_ISKONTO2"
        Me.TXT_ISKONTO2.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_ISKONTO2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_ISKONTO2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_ISKONTO2.Properties.Mask.EditMask = "f"
        Me.TXT_ISKONTO2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_ISKONTO2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_ISKONTO2.Properties.MaxLength = 5
        Me.TXT_ISKONTO2.Size = New System.Drawing.Size(175, 20)
        Me.TXT_ISKONTO2.TabIndex = 0
        '
        'GroupControl25
        '
        Me.GroupControl25.Controls.Add(Me.TXT_ISKONTO1)
        Me.GroupControl25.Location = New System.Drawing.Point(6, 59)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(177, 42)
        Me.GroupControl25.TabIndex = 29
        Me.GroupControl25.Text = "İskonto 1 :"
        '
        'TXT_ISKONTO1
        '
        Me.TXT_ISKONTO1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ISKONTO1.EditValue = "0"
        Me.TXT_ISKONTO1.Location = New System.Drawing.Point(2, 20)
        Me.TXT_ISKONTO1.Name = "TXT_ISKONTO1"
        Me.TXT_ISKONTO1.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_ISKONTO1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_ISKONTO1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_ISKONTO1.Properties.Mask.EditMask = "f"
        Me.TXT_ISKONTO1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_ISKONTO1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_ISKONTO1.Properties.MaxLength = 5
        Me.TXT_ISKONTO1.Size = New System.Drawing.Size(173, 20)
        Me.TXT_ISKONTO1.TabIndex = 0
        '
        'GroupControl26
        '
        Me.GroupControl26.Controls.Add(Me.CHCK_UYAR)
        Me.GroupControl26.Location = New System.Drawing.Point(366, 9)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(91, 42)
        Me.GroupControl26.TabIndex = 27
        Me.GroupControl26.Text = "Uyar"
        '
        'CHCK_UYAR
        '
        Me.CHCK_UYAR.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CHCK_UYAR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CHCK_UYAR.Location = New System.Drawing.Point(2, 20)
        Me.CHCK_UYAR.Name = "CHCK_UYAR"
        Me.CHCK_UYAR.Size = New System.Drawing.Size(87, 20)
        Me.CHCK_UYAR.TabIndex = 1
        Me.CHCK_UYAR.UseVisualStyleBackColor = True
        '
        'GroupControl27
        '
        Me.GroupControl27.Controls.Add(Me.TXT_TEMINATLIHESAPLIMITI)
        Me.GroupControl27.Location = New System.Drawing.Point(185, 9)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(179, 42)
        Me.GroupControl27.TabIndex = 26
        Me.GroupControl27.Text = "Teminatlı Hesap Limiti :"
        '
        'TXT_TEMINATLIHESAPLIMITI
        '
        Me.TXT_TEMINATLIHESAPLIMITI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_TEMINATLIHESAPLIMITI.EditValue = "0"
        Me.TXT_TEMINATLIHESAPLIMITI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_TEMINATLIHESAPLIMITI.Name = "TXT_TEMINATLIHESAPLIMITI"
        Me.TXT_TEMINATLIHESAPLIMITI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_TEMINATLIHESAPLIMITI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_TEMINATLIHESAPLIMITI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_TEMINATLIHESAPLIMITI.Properties.Mask.EditMask = "n"
        Me.TXT_TEMINATLIHESAPLIMITI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_TEMINATLIHESAPLIMITI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_TEMINATLIHESAPLIMITI.Properties.MaxLength = 15
        Me.TXT_TEMINATLIHESAPLIMITI.Size = New System.Drawing.Size(175, 20)
        Me.TXT_TEMINATLIHESAPLIMITI.TabIndex = 0
        '
        'GroupControl28
        '
        Me.GroupControl28.Controls.Add(Me.TXT_ACIKHESAPLIMITI)
        Me.GroupControl28.Location = New System.Drawing.Point(6, 9)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(177, 42)
        Me.GroupControl28.TabIndex = 25
        Me.GroupControl28.Text = "Açık Hesap Limiti :"
        '
        'TXT_ACIKHESAPLIMITI
        '
        Me.TXT_ACIKHESAPLIMITI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ACIKHESAPLIMITI.EditValue = "0"
        Me.TXT_ACIKHESAPLIMITI.Location = New System.Drawing.Point(2, 20)
        Me.TXT_ACIKHESAPLIMITI.Name = "TXT_ACIKHESAPLIMITI"
        Me.TXT_ACIKHESAPLIMITI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_ACIKHESAPLIMITI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_ACIKHESAPLIMITI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_ACIKHESAPLIMITI.Properties.Mask.EditMask = "n"
        Me.TXT_ACIKHESAPLIMITI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_ACIKHESAPLIMITI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_ACIKHESAPLIMITI.Properties.MaxLength = 15
        Me.TXT_ACIKHESAPLIMITI.Size = New System.Drawing.Size(173, 20)
        Me.TXT_ACIKHESAPLIMITI.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.BTN_IPTAL)
        Me.GroupControl1.Controls.Add(Me.BTN_KAYDET)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 553)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(568, 58)
        Me.GroupControl1.TabIndex = 2001
        Me.GroupControl1.Text = "GroupControl1"
        '
        'BTN_IPTAL
        '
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
        Me.BTN_KAYDET.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BTN_KAYDET.Appearance.Options.UseFont = True
        Me.BTN_KAYDET.ImageOptions.Image = CType(resources.GetObject("BTN_KAYDET.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_KAYDET.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BTN_KAYDET.Location = New System.Drawing.Point(438, 5)
        Me.BTN_KAYDET.Name = "BTN_KAYDET"
        Me.BTN_KAYDET.Size = New System.Drawing.Size(125, 48)
        Me.BTN_KAYDET.TabIndex = 43
        Me.BTN_KAYDET.Text = "Kaydet"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl2.Controls.Add(Me.txtUlke)
        Me.GroupControl2.Controls.Add(Me.Label5)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.TXT_ILCE)
        Me.GroupControl2.Controls.Add(Me.TXT_SEHIR)
        Me.GroupControl2.Controls.Add(Me.TXT_CARITIPI)
        Me.GroupControl2.Controls.Add(Me.SSONSERINO)
        Me.GroupControl2.Controls.Add(Me.SONSERINO)
        Me.GroupControl2.Controls.Add(Me.ILCEKODU)
        Me.GroupControl2.Controls.Add(Me.SEHIRKODU)
        Me.GroupControl2.Controls.Add(Me.CARITIPIKODU)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.LBL_SECILENSEHIR)
        Me.GroupControl2.Controls.Add(Me.BTN_FIRMAKODUURET)
        Me.GroupControl2.Controls.Add(Me.TXT_FIRMAUNVANI)
        Me.GroupControl2.Controls.Add(Me.LabelControl28)
        Me.GroupControl2.Controls.Add(Me.TXT_FIRMAKODU)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(567, 126)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TXT_ILCE
        '
        Me.TXT_ILCE.Location = New System.Drawing.Point(438, 43)
        Me.TXT_ILCE.Name = "TXT_ILCE"
        Me.TXT_ILCE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_ILCE.Properties.Appearance.Options.UseFont = True
        Me.TXT_ILCE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_ILCE.Size = New System.Drawing.Size(121, 20)
        Me.TXT_ILCE.TabIndex = 4
        '
        'TXT_SEHIR
        '
        Me.TXT_SEHIR.Location = New System.Drawing.Point(271, 43)
        Me.TXT_SEHIR.Name = "TXT_SEHIR"
        Me.TXT_SEHIR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_SEHIR.Properties.Appearance.Options.UseFont = True
        Me.TXT_SEHIR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_SEHIR.Size = New System.Drawing.Size(132, 20)
        Me.TXT_SEHIR.TabIndex = 3
        '
        'TXT_CARITIPI
        '
        Me.TXT_CARITIPI.Location = New System.Drawing.Point(87, 14)
        Me.TXT_CARITIPI.Name = "TXT_CARITIPI"
        Me.TXT_CARITIPI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_CARITIPI.Properties.Appearance.Options.UseFont = True
        Me.TXT_CARITIPI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_CARITIPI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_CARITIPI.Size = New System.Drawing.Size(127, 20)
        Me.TXT_CARITIPI.TabIndex = 2
        '
        'SSONSERINO
        '
        Me.SSONSERINO.AutoSize = True
        Me.SSONSERINO.Location = New System.Drawing.Point(591, 6)
        Me.SSONSERINO.Name = "SSONSERINO"
        Me.SSONSERINO.Size = New System.Drawing.Size(38, 13)
        Me.SSONSERINO.TabIndex = 63
        Me.SSONSERINO.Text = "Label5"
        Me.SSONSERINO.Visible = False
        '
        'SONSERINO
        '
        Me.SONSERINO.AutoSize = True
        Me.SONSERINO.Location = New System.Drawing.Point(780, 58)
        Me.SONSERINO.Name = "SONSERINO"
        Me.SONSERINO.Size = New System.Drawing.Size(38, 13)
        Me.SONSERINO.TabIndex = 62
        Me.SONSERINO.Text = "Label8"
        Me.SONSERINO.Visible = False
        '
        'ILCEKODU
        '
        Me.ILCEKODU.AutoSize = True
        Me.ILCEKODU.Location = New System.Drawing.Point(780, 45)
        Me.ILCEKODU.Name = "ILCEKODU"
        Me.ILCEKODU.Size = New System.Drawing.Size(19, 13)
        Me.ILCEKODU.TabIndex = 61
        Me.ILCEKODU.Text = "00"
        Me.ILCEKODU.Visible = False
        '
        'SEHIRKODU
        '
        Me.SEHIRKODU.AutoSize = True
        Me.SEHIRKODU.Location = New System.Drawing.Point(780, 31)
        Me.SEHIRKODU.Name = "SEHIRKODU"
        Me.SEHIRKODU.Size = New System.Drawing.Size(19, 13)
        Me.SEHIRKODU.TabIndex = 60
        Me.SEHIRKODU.Text = "00"
        Me.SEHIRKODU.Visible = False
        '
        'CARITIPIKODU
        '
        Me.CARITIPIKODU.AutoSize = True
        Me.CARITIPIKODU.Location = New System.Drawing.Point(780, 18)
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
        Me.Label4.Location = New System.Drawing.Point(-1, 100)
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
        Me.Label3.Location = New System.Drawing.Point(5, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 12)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "*"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(220, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 12)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "*"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 12)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "*"
        '
        'LBL_SECILENSEHIR
        '
        Me.LBL_SECILENSEHIR.AutoSize = True
        Me.LBL_SECILENSEHIR.Location = New System.Drawing.Point(625, 2)
        Me.LBL_SECILENSEHIR.Name = "LBL_SECILENSEHIR"
        Me.LBL_SECILENSEHIR.Size = New System.Drawing.Size(100, 13)
        Me.LBL_SECILENSEHIR.TabIndex = 55
        Me.LBL_SECILENSEHIR.Text = "LBL_SECILENSEHIR"
        Me.LBL_SECILENSEHIR.Visible = False
        '
        'BTN_FIRMAKODUURET
        '
        Me.BTN_FIRMAKODUURET.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BTN_FIRMAKODUURET.ImageOptions.Image = CType(resources.GetObject("BTN_FIRMAKODUURET.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_FIRMAKODUURET.Location = New System.Drawing.Point(409, 73)
        Me.BTN_FIRMAKODUURET.Name = "BTN_FIRMAKODUURET"
        Me.BTN_FIRMAKODUURET.Size = New System.Drawing.Size(150, 19)
        Me.BTN_FIRMAKODUURET.TabIndex = 6
        Me.BTN_FIRMAKODUURET.Text = "Otomatik Kod Üret"
        '
        'TXT_FIRMAUNVANI
        '
        Me.TXT_FIRMAUNVANI.Location = New System.Drawing.Point(87, 98)
        Me.TXT_FIRMAUNVANI.Name = "TXT_FIRMAUNVANI"
        Me.TXT_FIRMAUNVANI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_FIRMAUNVANI.Properties.Appearance.Options.UseFont = True
        Me.TXT_FIRMAUNVANI.Size = New System.Drawing.Size(472, 20)
        Me.TXT_FIRMAUNVANI.TabIndex = 6
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(12, 101)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl28.TabIndex = 8
        Me.LabelControl28.Text = "Firma Ünvanı :"
        '
        'TXT_FIRMAKODU
        '
        Me.TXT_FIRMAKODU.Location = New System.Drawing.Point(87, 72)
        Me.TXT_FIRMAKODU.Name = "TXT_FIRMAKODU"
        Me.TXT_FIRMAKODU.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_FIRMAKODU.Properties.Appearance.Options.UseFont = True
        Me.TXT_FIRMAKODU.Size = New System.Drawing.Size(316, 20)
        Me.TXT_FIRMAKODU.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(21, 75)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Firma Kodu :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(409, 46)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "İlçe :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(234, 46)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Şehir :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Firma Tipi :"
        '
        'KODURETBUTONU
        '
        Me.KODURETBUTONU.Enabled = True
        '
        'FIRMATIPLERIGRID
        '
        Me.FIRMATIPLERIGRID.Location = New System.Drawing.Point(626, 142)
        Me.FIRMATIPLERIGRID.MainView = Me.FIRMATIPIGRIDVIEW
        Me.FIRMATIPLERIGRID.Name = "FIRMATIPLERIGRID"
        Me.FIRMATIPLERIGRID.Size = New System.Drawing.Size(400, 189)
        Me.FIRMATIPLERIGRID.TabIndex = 998
        Me.FIRMATIPLERIGRID.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.FIRMATIPIGRIDVIEW})
        '
        'FIRMATIPIGRIDVIEW
        '
        Me.FIRMATIPIGRIDVIEW.GridControl = Me.FIRMATIPLERIGRID
        Me.FIRMATIPIGRIDVIEW.Name = "FIRMATIPIGRIDVIEW"
        '
        'SEHIRLERGRID
        '
        Me.SEHIRLERGRID.Location = New System.Drawing.Point(626, 337)
        Me.SEHIRLERGRID.MainView = Me.SEHIRLERGRIDVIEW
        Me.SEHIRLERGRID.Name = "SEHIRLERGRID"
        Me.SEHIRLERGRID.Size = New System.Drawing.Size(400, 179)
        Me.SEHIRLERGRID.TabIndex = 999
        Me.SEHIRLERGRID.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SEHIRLERGRIDVIEW})
        '
        'SEHIRLERGRIDVIEW
        '
        Me.SEHIRLERGRIDVIEW.GridControl = Me.SEHIRLERGRID
        Me.SEHIRLERGRIDVIEW.Name = "SEHIRLERGRIDVIEW"
        '
        'KODYOKISE
        '
        '
        'txtWEBIND
        '
        Me.txtWEBIND.AutoSize = True
        Me.txtWEBIND.Location = New System.Drawing.Point(558, -4)
        Me.txtWEBIND.Name = "txtWEBIND"
        Me.txtWEBIND.Size = New System.Drawing.Size(13, 13)
        Me.txtWEBIND.TabIndex = 1000
        Me.txtWEBIND.Text = "0"
        Me.txtWEBIND.Visible = False
        '
        'KAYDETBUTONAKTIF
        '
        Me.KAYDETBUTONAKTIF.Enabled = True
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 144)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(567, 403)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl17)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl13)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl18)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl16)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl19)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl10)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl15)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(561, 372)
        Me.XtraTabPage1.Text = "Cari Bilgiler"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl28)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl24)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl20)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl30)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl31)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl21)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl25)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl27)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl23)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl29)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl33)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl34)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl32)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl22)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl26)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(561, 372)
        Me.XtraTabPage2.Text = "Diğer Bilgiler"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.TXT_DURUM)
        Me.GroupControl6.Enabled = False
        Me.GroupControl6.Location = New System.Drawing.Point(408, 320)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(147, 42)
        Me.GroupControl6.TabIndex = 40
        Me.GroupControl6.Text = "Durum :"
        '
        'TXT_DURUM
        '
        Me.TXT_DURUM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_DURUM.EditValue = "Aktif"
        Me.TXT_DURUM.Location = New System.Drawing.Point(2, 20)
        Me.TXT_DURUM.Name = "TXT_DURUM"
        Me.TXT_DURUM.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_DURUM.Properties.Appearance.Options.UseFont = True
        Me.TXT_DURUM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_DURUM.Properties.Items.AddRange(New Object() {"Aktif", "Pasif"})
        Me.TXT_DURUM.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_DURUM.Size = New System.Drawing.Size(143, 20)
        Me.TXT_DURUM.TabIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl35)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl14)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(561, 372)
        Me.XtraTabPage3.Text = "E-Dönüşüm"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton6.ImageOptions.Image = CType(resources.GetObject("SimpleButton6.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton6.Location = New System.Drawing.Point(190, 56)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(365, 42)
        Me.SimpleButton6.TabIndex = 38
        Me.SimpleButton6.Text = "Sistemden Mükellef Sorgula"
        '
        'GroupControl35
        '
        Me.GroupControl35.Controls.Add(Me.txtefaturaTeslimTipi)
        Me.GroupControl35.Location = New System.Drawing.Point(7, 56)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(177, 42)
        Me.GroupControl35.TabIndex = 37
        Me.GroupControl35.Text = "Teslim Tipi :"
        '
        'txtefaturaTeslimTipi
        '
        Me.txtefaturaTeslimTipi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtefaturaTeslimTipi.EditValue = "ELEKTRONIK"
        Me.txtefaturaTeslimTipi.Location = New System.Drawing.Point(2, 20)
        Me.txtefaturaTeslimTipi.Name = "txtefaturaTeslimTipi"
        Me.txtefaturaTeslimTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtefaturaTeslimTipi.Properties.Items.AddRange(New Object() {"ELEKTRONIK", "KAGIT"})
        Me.txtefaturaTeslimTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtefaturaTeslimTipi.Size = New System.Drawing.Size(173, 20)
        Me.txtefaturaTeslimTipi.TabIndex = 0
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.txtefaturaAlias)
        Me.GroupControl11.Location = New System.Drawing.Point(190, 8)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(365, 42)
        Me.GroupControl11.TabIndex = 9
        Me.GroupControl11.Text = "E-Fatura Alias :"
        '
        'txtefaturaAlias
        '
        Me.txtefaturaAlias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtefaturaAlias.Location = New System.Drawing.Point(2, 20)
        Me.txtefaturaAlias.Name = "txtefaturaAlias"
        Me.txtefaturaAlias.Size = New System.Drawing.Size(361, 20)
        Me.txtefaturaAlias.TabIndex = 0
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.txtefaturaBelgeTipi)
        Me.GroupControl14.Location = New System.Drawing.Point(7, 8)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(177, 42)
        Me.GroupControl14.TabIndex = 36
        Me.GroupControl14.Text = "Belge Tipi :"
        '
        'txtefaturaBelgeTipi
        '
        Me.txtefaturaBelgeTipi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtefaturaBelgeTipi.EditValue = "EARSIVFATURA"
        Me.txtefaturaBelgeTipi.Location = New System.Drawing.Point(2, 20)
        Me.txtefaturaBelgeTipi.Name = "txtefaturaBelgeTipi"
        Me.txtefaturaBelgeTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtefaturaBelgeTipi.Properties.Items.AddRange(New Object() {"TEMELFATURA", "TICARIFATURA", "EARSIVFATURA", "IHRACAT", "YOLCUBERABERFATURA"})
        Me.txtefaturaBelgeTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtefaturaBelgeTipi.Size = New System.Drawing.Size(173, 20)
        Me.txtefaturaBelgeTipi.TabIndex = 0
        '
        'KAYDETBUTONU
        '
        Me.KAYDETBUTONU.Enabled = True
        '
        'ETICARETMI
        '
        Me.ETICARETMI.AutoSize = True
        Me.ETICARETMI.Location = New System.Drawing.Point(539, -4)
        Me.ETICARETMI.Name = "ETICARETMI"
        Me.ETICARETMI.Size = New System.Drawing.Size(13, 13)
        Me.ETICARETMI.TabIndex = 2002
        Me.ETICARETMI.Text = "0"
        Me.ETICARETMI.Visible = False
        '
        'IND
        '
        Me.IND.AutoSize = True
        Me.IND.Location = New System.Drawing.Point(520, -4)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(13, 13)
        Me.IND.TabIndex = 2003
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'txtUlke
        '
        Me.txtUlke.EditValue = "TÜRKİYE"
        Me.txtUlke.Location = New System.Drawing.Point(87, 43)
        Me.txtUlke.Name = "txtUlke"
        Me.txtUlke.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtUlke.Properties.Appearance.Options.UseFont = True
        Me.txtUlke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtUlke.Size = New System.Drawing.Size(127, 20)
        Me.txtUlke.TabIndex = 64
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(38, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 12)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "*"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(54, 46)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl5.TabIndex = 65
        Me.LabelControl5.Text = "Ülke :"
        '
        'IF_frmCariKart
        '
        Me.AcceptButton = Me.BTN_KAYDET
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_IPTAL
        Me.ClientSize = New System.Drawing.Size(589, 623)
        Me.ControlBox = False
        Me.Controls.Add(Me.IND)
        Me.Controls.Add(Me.ETICARETMI)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.txtWEBIND)
        Me.Controls.Add(Me.SEHIRLERGRID)
        Me.Controls.Add(Me.FIRMATIPLERIGRID)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmCariKart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yeni Cari Kart"
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.TXT_SERMAYE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.TXT_MERSISNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.TXT_TICARETSICILNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.TXT_VERGIHESAPNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.TXT_VERGIDAIRESI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.TXT_WEBSITE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.TXT_EPOSTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.TXT_FAKS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.TXT_2TELEFON.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.TXT_1TELEFON.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.TXT_GSM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.TXT_YETKILIADI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TXT_SEVKADRESI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TXT_FATURAADRESI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.TXT_PARABIRIMI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.TXT_ISTIHBARAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.TXT_OZELKOD3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.TXT_OZELKOD2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.TXT_OZELKOD1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.TXT_PLASIYER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.TXT_GECIKMEFAIZI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.TXT_OPSIYON.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.TXT_ISKONTO3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.TXT_ISKONTO2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.TXT_ISKONTO1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.TXT_TEMINATLIHESAPLIMITI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.TXT_ACIKHESAPLIMITI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TXT_ILCE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_SEHIR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_CARITIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_FIRMAUNVANI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_FIRMAKODU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIRMATIPLERIGRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FIRMATIPIGRIDVIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEHIRLERGRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEHIRLERGRIDVIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.TXT_DURUM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.txtefaturaTeslimTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtefaturaAlias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtefaturaBelgeTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUlke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
