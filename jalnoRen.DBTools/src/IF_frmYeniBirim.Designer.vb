<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmYeniBirim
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
        Dim EAN13Generator2 As DevExpress.XtraPrinting.BarCode.EAN13Generator = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmYeniBirim))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BIRIMIND = New DevExpress.XtraEditors.LabelControl()
        Me.STOKIND = New DevExpress.XtraEditors.LabelControl()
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
        Me.GroupControl50 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_BARKODSTD = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_BARKOD = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMaliyet = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFiyatAdi = New DevExpress.XtraEditors.ComboBoxEdit()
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
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.TXT_BIRIMADI = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl54 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_CARPAN = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl55 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_SATISFIYATI1PB = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TXT_SATISFIYATI1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl58 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ALISKDVORANI = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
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
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtFiyatAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BIRIMIND)
        Me.Panel1.Controls.Add(Me.STOKIND)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(611, 462)
        Me.Panel1.TabIndex = 205
        '
        'BIRIMIND
        '
        Me.BIRIMIND.Location = New System.Drawing.Point(553, 0)
        Me.BIRIMIND.Name = "BIRIMIND"
        Me.BIRIMIND.Size = New System.Drawing.Size(6, 13)
        Me.BIRIMIND.TabIndex = 203
        Me.BIRIMIND.Text = "0"
        Me.BIRIMIND.Visible = False
        '
        'STOKIND
        '
        Me.STOKIND.Location = New System.Drawing.Point(541, 0)
        Me.STOKIND.Name = "STOKIND"
        Me.STOKIND.Size = New System.Drawing.Size(6, 13)
        Me.STOKIND.TabIndex = 202
        Me.STOKIND.Text = "0"
        Me.STOKIND.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.GroupControl22)
        Me.GroupBox4.Controls.Add(Me.GroupControl31)
        Me.GroupBox4.Controls.Add(Me.GroupControl32)
        Me.GroupBox4.Controls.Add(Me.GroupControl47)
        Me.GroupBox4.Controls.Add(Me.GroupControl48)
        Me.GroupBox4.Controls.Add(Me.GroupControl49)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 320)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(581, 76)
        Me.GroupBox4.TabIndex = 200
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ebat Tanımları"
        '
        'GroupControl22
        '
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
        Me.GroupControl48.Controls.Add(Me.TXT_HACIM)
        Me.GroupControl48.Location = New System.Drawing.Point(483, 23)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl48.TabIndex = 20
        Me.GroupControl48.Text = "Hacim (m3) :"
        '
        'TXT_HACIM
        '
        Me.TXT_HACIM.BackColor = System.Drawing.Color.Transparent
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
        Me.GroupControl49.Controls.Add(Me.TXT_ALAN)
        Me.GroupControl49.Location = New System.Drawing.Point(389, 23)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(88, 40)
        Me.GroupControl49.TabIndex = 19
        Me.GroupControl49.Text = "Alan (desi) :"
        '
        'TXT_ALAN
        '
        Me.TXT_ALAN.BackColor = System.Drawing.Color.Transparent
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
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.lblBarkodHaneSayisi)
        Me.GroupBox6.Controls.Add(Me.BarkodStatus)
        Me.GroupBox6.Controls.Add(Me.BarkodResim)
        Me.GroupBox6.Controls.Add(Me.GroupControl50)
        Me.GroupBox6.Controls.Add(Me.GroupControl51)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 232)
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
        Me.BarkodStatus.BackColor = System.Drawing.Color.White
        Me.BarkodStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BarkodStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarkodStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BarkodStatus.Location = New System.Drawing.Point(445, 23)
        Me.BarkodStatus.Name = "BarkodStatus"
        Me.BarkodStatus.Size = New System.Drawing.Size(47, 40)
        Me.BarkodStatus.TabIndex = 4
        Me.BarkodStatus.TabStop = False
        '
        'BarkodResim
        '
        Me.BarkodResim.AutoModule = True
        Me.BarkodResim.BackColor = System.Drawing.Color.White
        Me.BarkodResim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BarkodResim.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BarkodResim.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BarkodResim.Location = New System.Drawing.Point(321, 23)
        Me.BarkodResim.Module = 1.0R
        Me.BarkodResim.Name = "BarkodResim"
        Me.BarkodResim.Padding = New System.Windows.Forms.Padding(10, 2, 10, 0)
        Me.BarkodResim.Size = New System.Drawing.Size(121, 40)
        Me.BarkodResim.Symbology = EAN13Generator2
        Me.BarkodResim.TabIndex = 3
        '
        'GroupControl50
        '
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
        Me.TXT_BARKODSTD.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_BARKODSTD.Size = New System.Drawing.Size(89, 20)
        Me.TXT_BARKODSTD.TabIndex = 0
        '
        'GroupControl51
        '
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
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.GroupControl9)
        Me.GroupBox7.Controls.Add(Me.GroupControl1)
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
        Me.GroupBox7.Location = New System.Drawing.Point(12, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(581, 207)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Birim && Fiyat Tanımları"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.txtMaliyet)
        Me.GroupControl9.Location = New System.Drawing.Point(491, 111)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(78, 40)
        Me.GroupControl9.TabIndex = 205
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.txtFiyatAdi)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 19)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl1.TabIndex = 204
        Me.GroupControl1.Text = "Fiyat Adı :"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton3.Location = New System.Drawing.Point(137, 20)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = ".."
        '
        'txtFiyatAdi
        '
        Me.txtFiyatAdi.EditValue = ""
        Me.txtFiyatAdi.Location = New System.Drawing.Point(0, 20)
        Me.txtFiyatAdi.Name = "txtFiyatAdi"
        Me.txtFiyatAdi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtFiyatAdi.Properties.Appearance.Options.UseFont = True
        Me.txtFiyatAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFiyatAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtFiyatAdi.Size = New System.Drawing.Size(138, 20)
        Me.txtFiyatAdi.TabIndex = 0
        '
        'btnHesapla
        '
        Me.btnHesapla.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnHesapla.ImageOptions.Image = CType(resources.GetObject("btnHesapla.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHesapla.Location = New System.Drawing.Point(491, 157)
        Me.btnHesapla.Name = "btnHesapla"
        Me.btnHesapla.Size = New System.Drawing.Size(78, 40)
        Me.btnHesapla.TabIndex = 13
        Me.btnHesapla.Text = "Hesapla"
        '
        'GroupControl62
        '
        Me.GroupControl62.Controls.Add(Me.TXT_KARORANI3)
        Me.GroupControl62.Location = New System.Drawing.Point(330, 157)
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
        Me.GroupControl57.Controls.Add(Me.TXT_SATISFIYATI3PB)
        Me.GroupControl57.Controls.Add(Me.TXT_SATISFIYATI3)
        Me.GroupControl57.Location = New System.Drawing.Point(330, 111)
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
        Me.TXT_SATISFIYATI3PB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.GroupControl56.Controls.Add(Me.TXT_SATISFIYATI2PB)
        Me.GroupControl56.Controls.Add(Me.TXT_SATISFIYATI2)
        Me.GroupControl56.Location = New System.Drawing.Point(170, 111)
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
        Me.TXT_SATISFIYATI2PB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.GroupControl61.Controls.Add(Me.TXT_KARORANI2)
        Me.GroupControl61.Location = New System.Drawing.Point(170, 157)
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
        Me.TXT_KARORANI2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_KARORANI2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_KARORANI2.Properties.Mask.EditMask = "f"
        Me.TXT_KARORANI2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_KARORANI2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_KARORANI2.Size = New System.Drawing.Size(155, 20)
        Me.TXT_KARORANI2.TabIndex = 0
        '
        'GroupControl60
        '
        Me.GroupControl60.Controls.Add(Me.TXT_KARORANI1)
        Me.GroupControl60.Location = New System.Drawing.Point(10, 157)
        Me.GroupControl60.Name = "GroupControl60"
        Me.GroupControl60.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl60.TabIndex = 10
        Me.GroupControl60.Text = "1. Kar Oranı :"
        '
        'TXT_KARORANI1
        '
        Me.TXT_KARORANI1.EditValue = "0"
        Me.TXT_KARORANI1.Location = New System.Drawing.Point(0, 20)
        Me.TXT_KARORANI1.Name = "TXT_KARORANI1"
        Me.TXT_KARORANI1.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_KARORANI1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_KARORANI1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_KARORANI1.Properties.Mask.EditMask = "f"
        Me.TXT_KARORANI1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_KARORANI1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_KARORANI1.Size = New System.Drawing.Size(153, 20)
        Me.TXT_KARORANI1.TabIndex = 0
        '
        'GroupControl24
        '
        Me.GroupControl24.Controls.Add(Me.TXT_KDVDAHIL)
        Me.GroupControl24.Location = New System.Drawing.Point(491, 65)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.ShowCaption = False
        Me.GroupControl24.Size = New System.Drawing.Size(78, 40)
        Me.GroupControl24.TabIndex = 6
        Me.GroupControl24.Text = "Sipariş Verilmesin"
        '
        'TXT_KDVDAHIL
        '
        Me.TXT_KDVDAHIL.EditValue = True
        Me.TXT_KDVDAHIL.Location = New System.Drawing.Point(5, 5)
        Me.TXT_KDVDAHIL.Name = "TXT_KDVDAHIL"
        Me.TXT_KDVDAHIL.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TXT_KDVDAHIL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_KDVDAHIL.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.TXT_KDVDAHIL.Properties.Appearance.Options.UseBackColor = True
        Me.TXT_KDVDAHIL.Properties.Appearance.Options.UseFont = True
        Me.TXT_KDVDAHIL.Properties.Appearance.Options.UseForeColor = True
        Me.TXT_KDVDAHIL.Properties.AutoHeight = False
        Me.TXT_KDVDAHIL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TXT_KDVDAHIL.Properties.Caption = "KDV Dahil"
        Me.TXT_KDVDAHIL.Size = New System.Drawing.Size(68, 30)
        Me.TXT_KDVDAHIL.TabIndex = 18
        '
        'GroupControl59
        '
        Me.GroupControl59.Controls.Add(Me.TXT_SATISKDVORANI)
        Me.GroupControl59.Location = New System.Drawing.Point(414, 65)
        Me.GroupControl59.Name = "GroupControl59"
        Me.GroupControl59.Size = New System.Drawing.Size(71, 40)
        Me.GroupControl59.TabIndex = 5
        Me.GroupControl59.Text = "Satış KDV"
        '
        'TXT_SATISKDVORANI
        '
        Me.TXT_SATISKDVORANI.EditValue = "0"
        Me.TXT_SATISKDVORANI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_SATISKDVORANI.Name = "TXT_SATISKDVORANI"
        Me.TXT_SATISKDVORANI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_SATISKDVORANI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_SATISKDVORANI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_SATISKDVORANI.Properties.Mask.EditMask = "f"
        Me.TXT_SATISKDVORANI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_SATISKDVORANI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_SATISKDVORANI.Properties.MaxLength = 5
        Me.TXT_SATISKDVORANI.Size = New System.Drawing.Size(71, 20)
        Me.TXT_SATISKDVORANI.TabIndex = 0
        '
        'GroupControl52
        '
        Me.GroupControl52.Controls.Add(Me.TXT_ALISFIYATIPB)
        Me.GroupControl52.Controls.Add(Me.TXT_ALISFIYATI)
        Me.GroupControl52.Location = New System.Drawing.Point(170, 65)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl52.TabIndex = 3
        Me.GroupControl52.Text = "Alış Fiyatı :"
        '
        'TXT_ALISFIYATIPB
        '
        Me.TXT_ALISFIYATIPB.EditValue = "TL"
        Me.TXT_ALISFIYATIPB.Location = New System.Drawing.Point(116, 20)
        Me.TXT_ALISFIYATIPB.Name = "TXT_ALISFIYATIPB"
        Me.TXT_ALISFIYATIPB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_ALISFIYATIPB.Properties.Appearance.Options.UseFont = True
        Me.TXT_ALISFIYATIPB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_ALISFIYATIPB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_ALISFIYATIPB.Size = New System.Drawing.Size(39, 20)
        Me.TXT_ALISFIYATIPB.TabIndex = 1
        '
        'TXT_ALISFIYATI
        '
        Me.TXT_ALISFIYATI.EditValue = "0"
        Me.TXT_ALISFIYATI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_ALISFIYATI.Name = "TXT_ALISFIYATI"
        Me.TXT_ALISFIYATI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_ALISFIYATI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_ALISFIYATI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_ALISFIYATI.Properties.Mask.EditMask = "n"
        Me.TXT_ALISFIYATI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_ALISFIYATI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_ALISFIYATI.Properties.MaxLength = 15
        Me.TXT_ALISFIYATI.Size = New System.Drawing.Size(117, 20)
        Me.TXT_ALISFIYATI.TabIndex = 0
        '
        'GroupControl53
        '
        Me.GroupControl53.Controls.Add(Me.SimpleButton4)
        Me.GroupControl53.Controls.Add(Me.TXT_BIRIMADI)
        Me.GroupControl53.Location = New System.Drawing.Point(10, 65)
        Me.GroupControl53.Name = "GroupControl53"
        Me.GroupControl53.Size = New System.Drawing.Size(94, 40)
        Me.GroupControl53.TabIndex = 1
        Me.GroupControl53.Text = "Birim Adı :"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SimpleButton4.Appearance.Options.UseBackColor = True
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton4.Location = New System.Drawing.Point(76, 20)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = ".."
        '
        'TXT_BIRIMADI
        '
        Me.TXT_BIRIMADI.EditValue = ""
        Me.TXT_BIRIMADI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_BIRIMADI.Name = "TXT_BIRIMADI"
        Me.TXT_BIRIMADI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_BIRIMADI.Properties.Appearance.Options.UseFont = True
        Me.TXT_BIRIMADI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_BIRIMADI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_BIRIMADI.Size = New System.Drawing.Size(77, 20)
        Me.TXT_BIRIMADI.TabIndex = 0
        '
        'GroupControl54
        '
        Me.GroupControl54.Controls.Add(Me.TXT_CARPAN)
        Me.GroupControl54.Location = New System.Drawing.Point(108, 65)
        Me.GroupControl54.Name = "GroupControl54"
        Me.GroupControl54.Size = New System.Drawing.Size(57, 40)
        Me.GroupControl54.TabIndex = 2
        Me.GroupControl54.Text = "Çarpan :"
        '
        'TXT_CARPAN
        '
        Me.TXT_CARPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_CARPAN.EditValue = "1"
        Me.TXT_CARPAN.Location = New System.Drawing.Point(0, 20)
        Me.TXT_CARPAN.Name = "TXT_CARPAN"
        Me.TXT_CARPAN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_CARPAN.Properties.Appearance.Options.UseFont = True
        Me.TXT_CARPAN.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_CARPAN.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXT_CARPAN.Size = New System.Drawing.Size(57, 20)
        Me.TXT_CARPAN.TabIndex = 0
        '
        'GroupControl55
        '
        Me.GroupControl55.Controls.Add(Me.TXT_SATISFIYATI1PB)
        Me.GroupControl55.Controls.Add(Me.TXT_SATISFIYATI1)
        Me.GroupControl55.Location = New System.Drawing.Point(10, 111)
        Me.GroupControl55.Name = "GroupControl55"
        Me.GroupControl55.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl55.TabIndex = 7
        Me.GroupControl55.Text = "1. Satış Fiyatı :"
        '
        'TXT_SATISFIYATI1PB
        '
        Me.TXT_SATISFIYATI1PB.EditValue = "TL"
        Me.TXT_SATISFIYATI1PB.Location = New System.Drawing.Point(116, 20)
        Me.TXT_SATISFIYATI1PB.Name = "TXT_SATISFIYATI1PB"
        Me.TXT_SATISFIYATI1PB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_SATISFIYATI1PB.Properties.Appearance.Options.UseFont = True
        Me.TXT_SATISFIYATI1PB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_SATISFIYATI1PB.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_SATISFIYATI1PB.Size = New System.Drawing.Size(39, 20)
        Me.TXT_SATISFIYATI1PB.TabIndex = 1
        '
        'TXT_SATISFIYATI1
        '
        Me.TXT_SATISFIYATI1.EditValue = "0"
        Me.TXT_SATISFIYATI1.Location = New System.Drawing.Point(0, 20)
        Me.TXT_SATISFIYATI1.Name = "TXT_SATISFIYATI1"
        Me.TXT_SATISFIYATI1.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_SATISFIYATI1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_SATISFIYATI1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_SATISFIYATI1.Properties.Mask.EditMask = "n"
        Me.TXT_SATISFIYATI1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_SATISFIYATI1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_SATISFIYATI1.Properties.MaxLength = 15
        Me.TXT_SATISFIYATI1.Size = New System.Drawing.Size(117, 20)
        Me.TXT_SATISFIYATI1.TabIndex = 0
        '
        'GroupControl58
        '
        Me.GroupControl58.Controls.Add(Me.TXT_ALISKDVORANI)
        Me.GroupControl58.Location = New System.Drawing.Point(330, 65)
        Me.GroupControl58.Name = "GroupControl58"
        Me.GroupControl58.Size = New System.Drawing.Size(78, 40)
        Me.GroupControl58.TabIndex = 4
        Me.GroupControl58.Text = "Alış KDV"
        '
        'TXT_ALISKDVORANI
        '
        Me.TXT_ALISKDVORANI.EditValue = "0"
        Me.TXT_ALISKDVORANI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_ALISKDVORANI.Name = "TXT_ALISKDVORANI"
        Me.TXT_ALISKDVORANI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_ALISKDVORANI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_ALISKDVORANI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_ALISKDVORANI.Properties.Mask.EditMask = "f"
        Me.TXT_ALISKDVORANI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_ALISKDVORANI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_ALISKDVORANI.Properties.MaxLength = 5
        Me.TXT_ALISKDVORANI.Size = New System.Drawing.Size(78, 20)
        Me.TXT_ALISKDVORANI.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 393)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(581, 56)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(5, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(102, 38)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "&Kapat"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(475, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(102, 38)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "&Kaydet"
        '
        'IF_frmYeniBirim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(611, 462)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmYeniBirim"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Birim Detayları"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.TXT_AGIRLIK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.TXT_YUKSEKLIK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.TXT_EN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl47.ResumeLayout(False)
        CType(Me.TXT_BOY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl49.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.BarkodStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl50.ResumeLayout(False)
        CType(Me.TXT_BARKODSTD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.TXT_BARKOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtMaliyet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtFiyatAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl62.ResumeLayout(False)
        CType(Me.TXT_KARORANI3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl57.ResumeLayout(False)
        CType(Me.TXT_SATISFIYATI3PB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_SATISFIYATI3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl56.ResumeLayout(False)
        CType(Me.TXT_SATISFIYATI2PB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_SATISFIYATI2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl61.ResumeLayout(False)
        CType(Me.TXT_KARORANI2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl60, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl60.ResumeLayout(False)
        CType(Me.TXT_KARORANI1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.TXT_KDVDAHIL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl59.ResumeLayout(False)
        CType(Me.TXT_SATISKDVORANI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl52.ResumeLayout(False)
        CType(Me.TXT_ALISFIYATIPB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_ALISFIYATI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl53.ResumeLayout(False)
        CType(Me.TXT_BIRIMADI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl54.ResumeLayout(False)
        CType(Me.TXT_CARPAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl55.ResumeLayout(False)
        CType(Me.TXT_SATISFIYATI1PB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_SATISFIYATI1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl58.ResumeLayout(False)
        CType(Me.TXT_ALISKDVORANI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_AGIRLIK As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl31 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_YUKSEKLIK As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_EN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl47 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_BOY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl48 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_HACIM As System.Windows.Forms.Label
    Friend WithEvents GroupControl49 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_ALAN As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBarkodHaneSayisi As System.Windows.Forms.Label
    Friend WithEvents BarkodStatus As System.Windows.Forms.PictureBox
    Friend WithEvents BarkodResim As DevExpress.XtraEditors.BarCodeControl
    Friend WithEvents GroupControl50 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_BARKODSTD As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl51 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_BARKOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnHesapla As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl62 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_KARORANI3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl57 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_SATISFIYATI3PB As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TXT_SATISFIYATI3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl56 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_SATISFIYATI2PB As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TXT_SATISFIYATI2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl61 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_KARORANI2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl60 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_KARORANI1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_KDVDAHIL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl59 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_SATISKDVORANI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl52 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_ALISFIYATIPB As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TXT_ALISFIYATI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl53 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_BIRIMADI As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl54 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_CARPAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl55 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_SATISFIYATI1PB As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TXT_SATISFIYATI1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl58 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_ALISKDVORANI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFiyatAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtMaliyet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents STOKIND As DevExpress.XtraEditors.LabelControl
    Public WithEvents BIRIMIND As DevExpress.XtraEditors.LabelControl
End Class
