Partial Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokKarti))
        Me.TXT_KARORANI2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_KARORANI2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_KARORANI2.Properties.Mask.EditMask = "f"
        Me.TXT_KARORANI2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_KARORANI2.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_KARORANI2.Size = New System.Drawing.Size(155, 20)
        Me.TXT_KARORANI2.TabIndex = 0
        Me.GroupControl60.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl60.Appearance.Options.UseBackColor = True
        Me.GroupControl60.Controls.Add(Me.TXT_KARORANI1)
        Me.GroupControl60.Location = New System.Drawing.Point(14, 114)
        Me.GroupControl60.Name = "GroupControl60"
        Me.GroupControl60.Size = New System.Drawing.Size(153, 40)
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
        Me.GroupControl24.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl24.Appearance.Options.UseBackColor = True
        Me.GroupControl24.Controls.Add(Me.TXT_KDVDAHIL)
        Me.GroupControl24.Location = New System.Drawing.Point(493, 22)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.ShowCaption = False
        Me.GroupControl24.Size = New System.Drawing.Size(78, 40)
        Me.GroupControl24.TabIndex = 6
        Me.GroupControl24.Text = "Sipariş Verilmesin"
        '
        'TXT_KDVDAHIL
        '
        Me.TXT_KDVDAHIL.Location = New System.Drawing.Point(5, 5)
        Me.TXT_KDVDAHIL.Name = "TXT_KDVDAHIL"
        Me.TXT_KDVDAHIL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_KDVDAHIL.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.TXT_KDVDAHIL.Properties.Appearance.Options.UseFont = True
        Me.TXT_KDVDAHIL.Properties.Appearance.Options.UseForeColor = True
        Me.TXT_KDVDAHIL.Properties.AutoHeight = False
        Me.TXT_KDVDAHIL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TXT_KDVDAHIL.Properties.Caption = "KDV Dahil"
        Me.TXT_KDVDAHIL.Size = New System.Drawing.Size(68, 30)
        Me.TXT_KDVDAHIL.TabIndex = 18
        '
        'GroupControl59
        '
        Me.GroupControl59.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl59.Appearance.Options.UseBackColor = True
        Me.GroupControl59.Controls.Add(Me.TXT_SATISKDVORANI)
        Me.GroupControl59.Location = New System.Drawing.Point(416, 22)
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
        Me.GroupControl52.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl52.Appearance.Options.UseBackColor = True
        Me.GroupControl52.Controls.Add(Me.TXT_ALISFIYATIPB)
        Me.GroupControl52.Controls.Add(Me.TXT_ALISFIYATI)
        Me.GroupControl52.Location = New System.Drawing.Point(172, 22)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(155, 40)
        Me.GroupControl52.TabIndex = 3
        Me.GroupControl52.Text = "Alış Fiyatı :"
        '
        'TXT_ALISFIYATIPB
        '
        Me.TXT_ALISFIYATIPB.EditValue = "TL"
        Me.TXT_ALISFIYATIPB.Enabled = False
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
        Me.GroupControl53.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl53.Appearance.Options.UseBackColor = True
        Me.GroupControl53.Controls.Add(Me.SimpleButton20)
        Me.GroupControl53.Controls.Add(Me.TXT_BIRIMADI)
        Me.GroupControl53.Location = New System.Drawing.Point(12, 22)
        Me.GroupControl53.Name = "GroupControl53"
        Me.GroupControl53.Size = New System.Drawing.Size(94, 40)
        Me.GroupControl53.TabIndex = 1
        Me.GroupControl53.Text = "Birim Adı :"
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SimpleButton20.Appearance.Options.UseBackColor = True
        Me.SimpleButton20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton20.Location = New System.Drawing.Point(76, 20)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton20.TabIndex = 2
        Me.SimpleButton20.Text = ".."
        '
        'TXT_BIRIMADI
        '
        Me.TXT_BIRIMADI.EditValue = "ADET"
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
        Me.GroupControl54.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl54.Appearance.Options.UseBackColor = True
        Me.GroupControl54.Controls.Add(Me.TXT_CARPAN)
        Me.GroupControl54.Location = New System.Drawing.Point(110, 22)
        Me.GroupControl54.Name = "GroupControl54"
        Me.GroupControl54.Size = New System.Drawing.Size(57, 40)
        Me.GroupControl54.TabIndex = 2
        Me.GroupControl54.Text = "Çarpan :"
        '
        'TXT_CARPAN
        '
        Me.TXT_CARPAN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_CARPAN.EditValue = "1"
        Me.TXT_CARPAN.Enabled = False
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
        Me.GroupControl55.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl55.Appearance.Options.UseBackColor = True
        Me.GroupControl55.Controls.Add(Me.TXT_SATISFIYATI1PB)
        Me.GroupControl55.Controls.Add(Me.TXT_SATISFIYATI1)
        Me.GroupControl55.Location = New System.Drawing.Point(12, 68)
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
        Me.GroupControl58.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl58.Appearance.Options.UseBackColor = True
        Me.GroupControl58.Controls.Add(Me.TXT_ALISKDVORANI)
        Me.GroupControl58.Location = New System.Drawing.Point(332, 22)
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Images (*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF"
        Me.OpenFileDialog1.Multiselect = True
        '
        'AKTARGD
        '
        Me.AKTARGD.Location = New System.Drawing.Point(961, 565)
        Me.AKTARGD.MainView = Me.AKTARGW
        Me.AKTARGD.Name = "AKTARGD"
        Me.AKTARGD.Size = New System.Drawing.Size(135, 40)
        Me.AKTARGD.TabIndex = 43
        Me.AKTARGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AKTARGW})
        '
        'AKTARGW
        '
        Me.AKTARGW.Appearance.FocusedCell.BackColor = System.Drawing.Color.Khaki
        Me.AKTARGW.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AKTARGW.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Maroon
        Me.AKTARGW.Appearance.FocusedCell.Options.UseBackColor = True
        Me.AKTARGW.Appearance.FocusedCell.Options.UseFont = True
        Me.AKTARGW.Appearance.FocusedCell.Options.UseForeColor = True
        Me.AKTARGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.Khaki
        Me.AKTARGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.AKTARGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Maroon
        Me.AKTARGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.AKTARGW.Appearance.FocusedRow.Options.UseFont = True
        Me.AKTARGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.AKTARGW.GridControl = Me.AKTARGD
        Me.AKTARGW.Name = "AKTARGW"
        Me.AKTARGW.OptionsBehavior.Editable = False
        Me.AKTARGW.OptionsSelection.MultiSelect = True
        Me.AKTARGW.OptionsView.ShowFooter = True
        Me.AKTARGW.OptionsView.ShowGroupPanel = False
        '
        'KATARIHI
        '
        Me.KATARIHI.AutoSize = True
        Me.KATARIHI.Location = New System.Drawing.Point(95, -27)
        Me.KATARIHI.Name = "KATARIHI"
        Me.KATARIHI.Size = New System.Drawing.Size(102, 13)
        Me.KATARIHI.TabIndex = 46
        Me.KATARIHI.Text = "KARTACILMATARIH"
        Me.KATARIHI.Visible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Right
        Me.XtraTabControl1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 95)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabFiyatBirim
        Me.XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Size = New System.Drawing.Size(811, 438)
        Me.XtraTabControl1.TabIndex = 10
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabFiyatBirim, Me.tabStokBilgileri, Me.tabBaglantilarFiltre, Me.tabMuadilBarkodlar, Me.tabTeminEdilenFirmalar, Me.tabBenzerUrunler, Me.tabGorselBilgiler, Me.tabETicaret})
        Me.XtraTabControl1.TabPageWidth = 160
        '
        'tabFiyatBirim
        '
        Me.tabFiyatBirim.Controls.Add(Me.GroupControl20)
        Me.tabFiyatBirim.ImageOptions.Image = CType(resources.GetObject("tabFiyatBirim.ImageOptions.Image"), System.Drawing.Image)
        Me.tabFiyatBirim.Name = "tabFiyatBirim"
        Me.tabFiyatBirim.Size = New System.Drawing.Size(631, 432)
        Me.tabFiyatBirim.Text = "Fiyat && Birim Tanımları"
        '
        'tabStokBilgileri
        '
        Me.tabStokBilgileri.Controls.Add(Me.GroupBox5)
        Me.tabStokBilgileri.Controls.Add(Me.GroupBox1)
        Me.tabStokBilgileri.Controls.Add(Me.GroupBox3)
        Me.tabStokBilgileri.ImageOptions.Image = CType(resources.GetObject("tabStokBilgileri.ImageOptions.Image"), System.Drawing.Image)
        Me.tabStokBilgileri.Name = "tabStokBilgileri"
        Me.tabStokBilgileri.Size = New System.Drawing.Size(631, 432)
        Me.tabStokBilgileri.Text = "Stok Bilgileri"
        '
        'tabBaglantilarFiltre
        '
        Me.tabBaglantilarFiltre.Controls.Add(Me.pnlBaglantilarFiltre)
        Me.tabBaglantilarFiltre.ImageOptions.Image = CType(resources.GetObject("tabBaglantilarFiltre.ImageOptions.Image"), System.Drawing.Image)
        Me.tabBaglantilarFiltre.Name = "tabBaglantilarFiltre"
        Me.tabBaglantilarFiltre.Size = New System.Drawing.Size(631, 432)
        Me.tabBaglantilarFiltre.Text = "Bağlantılar && Seçenekler"
        '
        'pnlBaglantilarFiltre
        '
        Me.pnlBaglantilarFiltre.Controls.Add(Me.GroupControl8)
        Me.pnlBaglantilarFiltre.Controls.Add(Me.GroupControl21)
        Me.pnlBaglantilarFiltre.Controls.Add(Me.URUNKATEGORIGD)
        Me.pnlBaglantilarFiltre.Controls.Add(Me.GroupControl25)
        Me.pnlBaglantilarFiltre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBaglantilarFiltre.Location = New System.Drawing.Point(0, 0)
        Me.pnlBaglantilarFiltre.Name = "pnlBaglantilarFiltre"
        Me.pnlBaglantilarFiltre.Size = New System.Drawing.Size(631, 432)
        Me.pnlBaglantilarFiltre.TabIndex = 8
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl8.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl8.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl8.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.GroupControl8.Controls.Add(Me.TXT_SECENEKLER)
        Me.GroupControl8.Location = New System.Drawing.Point(7, 53)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(617, 40)
        Me.GroupControl8.TabIndex = 9
        Me.GroupControl8.Text = "Seçenekler"
        '
        'TXT_SECENEKLER
        '
        Me.TXT_SECENEKLER.Location = New System.Drawing.Point(0, 20)
        Me.TXT_SECENEKLER.Name = "TXT_SECENEKLER"
        Me.TXT_SECENEKLER.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TXT_SECENEKLER.Size = New System.Drawing.Size(617, 20)
        Me.TXT_SECENEKLER.TabIndex = 0
        '
        'tabMuadilBarkodlar
        '
        Me.tabMuadilBarkodlar.Controls.Add(Me.pnlMuadilBarkodlar)
        Me.tabMuadilBarkodlar.ImageOptions.Image = CType(resources.GetObject("tabMuadilBarkodlar.ImageOptions.Image"), System.Drawing.Image)
        Me.tabMuadilBarkodlar.Name = "tabMuadilBarkodlar"
        Me.tabMuadilBarkodlar.Size = New System.Drawing.Size(631, 432)
        Me.tabMuadilBarkodlar.Text = "Muadil Barkodlar"
        '
        'pnlMuadilBarkodlar
        '
        Me.pnlMuadilBarkodlar.Controls.Add(Me.GroupControl4)
        Me.pnlMuadilBarkodlar.Controls.Add(Me.MUADILBARKODGD)
        Me.pnlMuadilBarkodlar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMuadilBarkodlar.Location = New System.Drawing.Point(0, 0)
        Me.pnlMuadilBarkodlar.Name = "pnlMuadilBarkodlar"
        Me.pnlMuadilBarkodlar.Size = New System.Drawing.Size(631, 432)
        Me.pnlMuadilBarkodlar.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.SimpleButton14)
        Me.GroupControl4.Controls.Add(Me.SimpleButton16)
        Me.GroupControl4.Controls.Add(Me.SimpleButton18)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 7)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(614, 58)
        Me.GroupControl4.TabIndex = 4
        Me.GroupControl4.Text = "Muadil Barkod İşlemleri"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton14.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton14.ImageOptions.Image = CType(resources.GetObject("SimpleButton14.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton14.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton14.Location = New System.Drawing.Point(586, 3)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(24, 15)
        Me.SimpleButton14.TabIndex = 11
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton16.ImageOptions.Image = CType(resources.GetObject("SimpleButton16.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton16.Location = New System.Drawing.Point(504, 21)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(107, 34)
        Me.SimpleButton16.TabIndex = 1
        Me.SimpleButton16.Text = "Barkod Sil"
        '
        'SimpleButton18
        '
        Me.SimpleButton18.ImageOptions.Image = CType(resources.GetObject("SimpleButton18.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton18.Location = New System.Drawing.Point(395, 21)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(107, 34)
        Me.SimpleButton18.TabIndex = 0
        Me.SimpleButton18.Text = "Yeni Barkod Ekle"
        '
        'MUADILBARKODGD
        '
        Me.MUADILBARKODGD.Location = New System.Drawing.Point(8, 64)
        Me.MUADILBARKODGD.MainView = Me.MUADILBARKODGW
        Me.MUADILBARKODGD.Name = "MUADILBARKODGD"
        Me.MUADILBARKODGD.Size = New System.Drawing.Size(614, 360)
        Me.MUADILBARKODGD.TabIndex = 5
        Me.MUADILBARKODGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.MUADILBARKODGW})
        '
        'MUADILBARKODGW
        '
        Me.MUADILBARKODGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.MUADILBARKODGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.MUADILBARKODGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.MUADILBARKODGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MUADILBARKODGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.MUADILBARKODGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.MUADILBARKODGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.MUADILBARKODGW.Appearance.FocusedRow.Options.UseFont = True
        Me.MUADILBARKODGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.MUADILBARKODGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.MUADILBARKODGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.MUADILBARKODGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MUADILBARKODGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MUADILBARKODGW.Appearance.Row.Options.UseBackColor = True
        Me.MUADILBARKODGW.Appearance.Row.Options.UseBorderColor = True
        Me.MUADILBARKODGW.Appearance.Row.Options.UseForeColor = True
        Me.MUADILBARKODGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.MUADILBARKODGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MUADILBARKODGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MUADILBARKODGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MUADILBARKODGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.MUADILBARKODGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.MUADILBARKODGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.MUADILBARKODGW.Appearance.SelectedRow.Options.UseFont = True
        Me.MUADILBARKODGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.MUADILBARKODGW.GridControl = Me.MUADILBARKODGD
        Me.MUADILBARKODGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.MUADILBARKODGW.Name = "MUADILBARKODGW"
        Me.MUADILBARKODGW.OptionsBehavior.Editable = False
        Me.MUADILBARKODGW.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.MUADILBARKODGW.OptionsCustomization.AllowFilter = False
        Me.MUADILBARKODGW.OptionsCustomization.AllowGroup = False
        Me.MUADILBARKODGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.Cancel
        Me.MUADILBARKODGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.MUADILBARKODGW.OptionsFilter.AllowFilterEditor = False
        Me.MUADILBARKODGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.MUADILBARKODGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.MUADILBARKODGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.MUADILBARKODGW.OptionsFind.AllowFindPanel = False
        Me.MUADILBARKODGW.OptionsFind.ClearFindOnClose = False
        Me.MUADILBARKODGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.MUADILBARKODGW.OptionsFind.HighlightFindResults = False
        Me.MUADILBARKODGW.OptionsFind.ShowClearButton = False
        Me.MUADILBARKODGW.OptionsFind.ShowCloseButton = False
        Me.MUADILBARKODGW.OptionsFind.ShowFindButton = False
        Me.MUADILBARKODGW.OptionsHint.ShowFooterHints = False
        Me.MUADILBARKODGW.OptionsLayout.Columns.AddNewColumns = False
        Me.MUADILBARKODGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.MUADILBARKODGW.OptionsMenu.EnableFooterMenu = False
        Me.MUADILBARKODGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.MUADILBARKODGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.MUADILBARKODGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.MUADILBARKODGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.MUADILBARKODGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.MUADILBARKODGW.OptionsPrint.PrintFooter = False
        Me.MUADILBARKODGW.OptionsPrint.PrintGroupFooter = False
        Me.MUADILBARKODGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.MUADILBARKODGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.MUADILBARKODGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.MUADILBARKODGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.MUADILBARKODGW.OptionsView.ShowGroupPanel = False
        '
        'tabTeminEdilenFirmalar
        '
        Me.tabTeminEdilenFirmalar.Controls.Add(Me.pnlTeminEdilenFirmalar)
        Me.tabTeminEdilenFirmalar.ImageOptions.Image = CType(resources.GetObject("tabTeminEdilenFirmalar.ImageOptions.Image"), System.Drawing.Image)
        Me.tabTeminEdilenFirmalar.Name = "tabTeminEdilenFirmalar"
        Me.tabTeminEdilenFirmalar.Size = New System.Drawing.Size(631, 432)
        Me.tabTeminEdilenFirmalar.Text = "Temin Edilen Firmalar"
        '
        'pnlTeminEdilenFirmalar
        '
        Me.pnlTeminEdilenFirmalar.Controls.Add(Me.GroupControl30)
        Me.pnlTeminEdilenFirmalar.Controls.Add(Me.TEMINEDILENFIRMAGD)
        Me.pnlTeminEdilenFirmalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTeminEdilenFirmalar.Location = New System.Drawing.Point(0, 0)
        Me.pnlTeminEdilenFirmalar.Name = "pnlTeminEdilenFirmalar"
        Me.pnlTeminEdilenFirmalar.Size = New System.Drawing.Size(631, 432)
        Me.pnlTeminEdilenFirmalar.TabIndex = 4
        '
        'tabBenzerUrunler
        '
        Me.tabBenzerUrunler.Controls.Add(Me.pnlBenzerUrunler)
        Me.tabBenzerUrunler.ImageOptions.Image = CType(resources.GetObject("tabBenzerUrunler.ImageOptions.Image"), System.Drawing.Image)
        Me.tabBenzerUrunler.Name = "tabBenzerUrunler"
        Me.tabBenzerUrunler.Size = New System.Drawing.Size(631, 432)
        Me.tabBenzerUrunler.Text = "Benzer Ürünler"
        '
        'pnlBenzerUrunler
        '
        Me.pnlBenzerUrunler.Controls.Add(Me.GroupControl42)
        Me.pnlBenzerUrunler.Controls.Add(Me.BENZERURUNGD)
        Me.pnlBenzerUrunler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBenzerUrunler.Location = New System.Drawing.Point(0, 0)
        Me.pnlBenzerUrunler.Name = "pnlBenzerUrunler"
        Me.pnlBenzerUrunler.Size = New System.Drawing.Size(631, 432)
        Me.pnlBenzerUrunler.TabIndex = 6
        '
        'tabGorselBilgiler
        '
        Me.tabGorselBilgiler.Controls.Add(Me.pnlGorselBilgiler)
        Me.tabGorselBilgiler.ImageOptions.Image = CType(resources.GetObject("tabGorselBilgiler.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGorselBilgiler.Name = "tabGorselBilgiler"
        Me.tabGorselBilgiler.Size = New System.Drawing.Size(631, 432)
        Me.tabGorselBilgiler.Text = "Görsel Bilgiler"
        '
        'pnlGorselBilgiler
        '
        Me.pnlGorselBilgiler.Controls.Add(Me.GroupControl23)
        Me.pnlGorselBilgiler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGorselBilgiler.Location = New System.Drawing.Point(0, 0)
        Me.pnlGorselBilgiler.Name = "pnlGorselBilgiler"
        Me.pnlGorselBilgiler.Size = New System.Drawing.Size(631, 432)
        Me.pnlGorselBilgiler.TabIndex = 2
        '
        'tabETicaret
        '
        Me.tabETicaret.Controls.Add(Me.SimpleButton21)
        Me.tabETicaret.Controls.Add(Me.txtAmazonUrunu)
        Me.tabETicaret.Controls.Add(Me.txtHepsiBuradaUrunu)
        Me.tabETicaret.Controls.Add(Me.txtGittiGidiyorUrunu)
        Me.tabETicaret.Controls.Add(Me.txtN11Urunu)
        Me.tabETicaret.Controls.Add(Me.tabN11)
        Me.tabETicaret.Controls.Add(Me.tabGG)
        Me.tabETicaret.Controls.Add(Me.tabHB)
        Me.tabETicaret.Controls.Add(Me.tabEPTT)
        Me.tabETicaret.ImageOptions.Image = CType(resources.GetObject("tabETicaret.ImageOptions.Image"), System.Drawing.Image)
        Me.tabETicaret.Name = "tabETicaret"
        Me.tabETicaret.PageVisible = False
        Me.tabETicaret.Size = New System.Drawing.Size(631, 432)
        Me.tabETicaret.Text = "E-Ticaret"
        '
        'SimpleButton21
        '
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SimpleButton21.ImageOptions.Image = CType(resources.GetObject("SimpleButton21.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton21.Location = New System.Drawing.Point(475, 8)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(150, 40)
        Me.SimpleButton21.TabIndex = 35
        Me.SimpleButton21.Text = "Fiyat Karşılaştır"
        '
        'txtAmazonUrunu
        '
        Me.txtAmazonUrunu.Enabled = False
        Me.txtAmazonUrunu.Location = New System.Drawing.Point(475, 53)
        Me.txtAmazonUrunu.Name = "txtAmazonUrunu"
        Me.txtAmazonUrunu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAmazonUrunu.Properties.Appearance.Options.UseFont = True
        Me.txtAmazonUrunu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAmazonUrunu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtAmazonUrunu.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAmazonUrunu.Properties.AutoHeight = False
        Me.txtAmazonUrunu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtAmazonUrunu.Properties.Caption = "Amazon"
        Me.txtAmazonUrunu.Size = New System.Drawing.Size(150, 30)
        Me.txtAmazonUrunu.TabIndex = 18
        '
        'txtHepsiBuradaUrunu
        '
        Me.txtHepsiBuradaUrunu.Enabled = False
        Me.txtHepsiBuradaUrunu.Location = New System.Drawing.Point(319, 53)
        Me.txtHepsiBuradaUrunu.Name = "txtHepsiBuradaUrunu"
        Me.txtHepsiBuradaUrunu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtHepsiBuradaUrunu.Properties.Appearance.Options.UseFont = True
        Me.txtHepsiBuradaUrunu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHepsiBuradaUrunu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHepsiBuradaUrunu.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtHepsiBuradaUrunu.Properties.AutoHeight = False
        Me.txtHepsiBuradaUrunu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtHepsiBuradaUrunu.Properties.Caption = "HepsiBurada"
        Me.txtHepsiBuradaUrunu.Size = New System.Drawing.Size(150, 30)
        Me.txtHepsiBuradaUrunu.TabIndex = 18
        '
        'txtGittiGidiyorUrunu
        '
        Me.txtGittiGidiyorUrunu.Enabled = False
        Me.txtGittiGidiyorUrunu.Location = New System.Drawing.Point(163, 53)
        Me.txtGittiGidiyorUrunu.Name = "txtGittiGidiyorUrunu"
        Me.txtGittiGidiyorUrunu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGittiGidiyorUrunu.Properties.Appearance.Options.UseFont = True
        Me.txtGittiGidiyorUrunu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGittiGidiyorUrunu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtGittiGidiyorUrunu.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGittiGidiyorUrunu.Properties.AutoHeight = False
        Me.txtGittiGidiyorUrunu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtGittiGidiyorUrunu.Properties.Caption = "GittiGidiyor"
        Me.txtGittiGidiyorUrunu.Size = New System.Drawing.Size(150, 30)
        Me.txtGittiGidiyorUrunu.TabIndex = 18
        '
        'txtN11Urunu
        '
        Me.txtN11Urunu.Enabled = False
        Me.txtN11Urunu.Location = New System.Drawing.Point(7, 53)
        Me.txtN11Urunu.Name = "txtN11Urunu"
        Me.txtN11Urunu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtN11Urunu.Properties.Appearance.Options.UseFont = True
        Me.txtN11Urunu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtN11Urunu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtN11Urunu.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtN11Urunu.Properties.AutoHeight = False
        Me.txtN11Urunu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtN11Urunu.Properties.Caption = "N11"
        Me.txtN11Urunu.Size = New System.Drawing.Size(150, 30)
        Me.txtN11Urunu.TabIndex = 18
        '
        'tabN11
        '
        Me.tabN11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tabN11.Appearance.Options.UseBackColor = True
        Me.tabN11.Controls.Add(Me.txtN11IndirimKodu)
        Me.tabN11.Controls.Add(Me.txtN11KategoriKodu)
        Me.tabN11.Controls.Add(Me.txtN11Birimi)
        Me.tabN11.Controls.Add(Me.txtN11Secenekler)
        Me.tabN11.Controls.Add(Me.LabelControl13)
        Me.tabN11.Controls.Add(Me.txtN11Indirim)
        Me.tabN11.Controls.Add(Me.LabelControl12)
        Me.tabN11.Controls.Add(Me.txtN11Kategori)
        Me.tabN11.Controls.Add(Me.LabelControl8)
        Me.tabN11.Controls.Add(Me.LabelControl7)
        Me.tabN11.Controls.Add(Me.txtN11KargoSablonu)
        Me.tabN11.Controls.Add(Me.LabelControl2)
        Me.tabN11.Controls.Add(Me.PictureBox4)
        Me.tabN11.Enabled = False
        Me.tabN11.Location = New System.Drawing.Point(7, 75)
        Me.tabN11.Name = "tabN11"
        Me.tabN11.ShowCaption = False
        Me.tabN11.Size = New System.Drawing.Size(150, 351)
        Me.tabN11.TabIndex = 32
        Me.tabN11.Text = "Sipariş Verilmesin"
        '
        'txtN11IndirimKodu
        '
        Me.txtN11IndirimKodu.EditValue = "1"
        Me.txtN11IndirimKodu.Enabled = False
        Me.txtN11IndirimKodu.Location = New System.Drawing.Point(4, 201)
        Me.txtN11IndirimKodu.Name = "txtN11IndirimKodu"
        Me.txtN11IndirimKodu.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtN11IndirimKodu.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtN11IndirimKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtN11IndirimKodu.TabIndex = 41
        '
        'txtN11KategoriKodu
        '
        Me.txtN11KategoriKodu.EditValue = "0"
        Me.txtN11KategoriKodu.Enabled = False
        Me.txtN11KategoriKodu.Location = New System.Drawing.Point(4, 159)
        Me.txtN11KategoriKodu.Name = "txtN11KategoriKodu"
        Me.txtN11KategoriKodu.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtN11KategoriKodu.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtN11KategoriKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtN11KategoriKodu.TabIndex = 40
        '
        'txtN11Birimi
        '
        Me.txtN11Birimi.EditValue = "Ana Birim"
        Me.txtN11Birimi.Location = New System.Drawing.Point(4, 116)
        Me.txtN11Birimi.Name = "txtN11Birimi"
        Me.txtN11Birimi.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtN11Birimi.Properties.Appearance.Options.UseBackColor = True
        Me.txtN11Birimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtN11Birimi.Properties.ReadOnly = True
        Me.txtN11Birimi.Size = New System.Drawing.Size(141, 20)
        Me.txtN11Birimi.TabIndex = 35
        '
        'txtN11Secenekler
        '
        Me.txtN11Secenekler.Location = New System.Drawing.Point(4, 242)
        Me.txtN11Secenekler.Name = "txtN11Secenekler"
        Me.txtN11Secenekler.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtN11Secenekler.Properties.Appearance.Options.UseBackColor = True
        Me.txtN11Secenekler.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtN11Secenekler.Properties.ReadOnly = True
        Me.txtN11Secenekler.Size = New System.Drawing.Size(141, 20)
        Me.txtN11Secenekler.TabIndex = 33
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(5, 226)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl13.TabIndex = 32
        Me.LabelControl13.Text = "Özellikler :"
        '
        'txtN11Indirim
        '
        Me.txtN11Indirim.EditValue = "0,00"
        Me.txtN11Indirim.Location = New System.Drawing.Point(39, 201)
        Me.txtN11Indirim.Name = "txtN11Indirim"
        Me.txtN11Indirim.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtN11Indirim.Properties.Appearance.Options.UseBackColor = True
        Me.txtN11Indirim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtN11Indirim.Properties.ReadOnly = True
        Me.txtN11Indirim.Size = New System.Drawing.Size(106, 20)
        Me.txtN11Indirim.TabIndex = 31
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(4, 185)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl12.TabIndex = 30
        Me.LabelControl12.Text = "İndirim :"
        '
        'txtN11Kategori
        '
        Me.txtN11Kategori.EditValue = "Seçilmemiş"
        Me.txtN11Kategori.Location = New System.Drawing.Point(39, 159)
        Me.txtN11Kategori.Name = "txtN11Kategori"
    End Sub

End Class
