Partial Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokKarti))
        Me.TXT_STOKDURUMU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXT_STOKDURUMU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TXT_STOKDURUMU.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_STOKDURUMU.FormattingEnabled = True
        Me.TXT_STOKDURUMU.Items.AddRange(New Object() {"Aktif", "Pasif"})
        Me.TXT_STOKDURUMU.Location = New System.Drawing.Point(0, 19)
        Me.TXT_STOKDURUMU.Name = "TXT_STOKDURUMU"
        Me.TXT_STOKDURUMU.Size = New System.Drawing.Size(124, 21)
        Me.TXT_STOKDURUMU.TabIndex = 0
        '
        'GroupControl6
        '
        CType(Me.GroupControl6, DevExpress.XtraEditors.PanelControl).Appearance.BackColor = System.Drawing.Color.Transparent
        CType(Me.GroupControl6, DevExpress.XtraEditors.PanelControl).Appearance.Options.UseBackColor = True
        Me.GroupControl6.Controls.Add(Me.txtETicaretUrunu)
        Me.GroupControl6.Enabled = False
        Me.GroupControl6.Location = New System.Drawing.Point(324, 20)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.ShowCaption = False
        Me.GroupControl6.Size = New System.Drawing.Size(150, 40)
        Me.GroupControl6.TabIndex = 7
        Me.GroupControl6.Text = "Sipariş Verilmesin"
        '
        'txtETicaretUrunu
        '
        Me.txtETicaretUrunu.Location = New System.Drawing.Point(5, 5)
        Me.txtETicaretUrunu.Name = "txtETicaretUrunu"
        Me.txtETicaretUrunu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtETicaretUrunu.Properties.Appearance.ForeColor = System.Drawing.Color.Green
        Me.txtETicaretUrunu.Properties.Appearance.Options.UseFont = True
        Me.txtETicaretUrunu.Properties.Appearance.Options.UseForeColor = True
        Me.txtETicaretUrunu.Properties.AutoHeight = False
        Me.txtETicaretUrunu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtETicaretUrunu.Properties.Caption = "E-Ticaret Ürünü"
        Me.txtETicaretUrunu.Size = New System.Drawing.Size(140, 30)
        Me.txtETicaretUrunu.TabIndex = 18
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.GroupControl11)
        Me.GroupBox3.Controls.Add(Me.GroupControl5)
        Me.GroupBox3.Controls.Add(Me.GroupControl14)
        Me.GroupBox3.Controls.Add(Me.GroupControl18)
        Me.GroupBox3.Controls.Add(Me.GroupControl13)
        Me.GroupBox3.Controls.Add(Me.GroupControl15)
        Me.GroupBox3.Controls.Add(Me.GroupControl16)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Location = New System.Drawing.Point(434, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(188, 342)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Stok Durum Bilgileri"
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl10.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl10.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl10.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl10.Controls.Add(Me.txtTeraziMesajNo)
        Me.GroupControl10.Location = New System.Drawing.Point(216, 115)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(201, 40)
        Me.GroupControl10.TabIndex = 15
        Me.GroupControl10.Text = "Terazi Mesaj No"
        '
        'txtTeraziMesajNo
        '
        Me.txtTeraziMesajNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtTeraziMesajNo.EditValue = "0"
        Me.txtTeraziMesajNo.Location = New System.Drawing.Point(0, 20)
        Me.txtTeraziMesajNo.Name = "txtTeraziMesajNo"
        Me.txtTeraziMesajNo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTeraziMesajNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTeraziMesajNo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTeraziMesajNo.Properties.Mask.EditMask = "d"
        Me.txtTeraziMesajNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTeraziMesajNo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtTeraziMesajNo.Properties.MaxLength = 3
        Me.txtTeraziMesajNo.Size = New System.Drawing.Size(201, 20)
        Me.txtTeraziMesajNo.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl5.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl5.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl5.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl5.Controls.Add(Me.TXT_KDVDEPARTMANI)
        Me.GroupControl5.Location = New System.Drawing.Point(16, 20)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(159, 40)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "KDV Departmanı :"
        '
        'TXT_KDVDEPARTMANI
        '
        Me.TXT_KDVDEPARTMANI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_KDVDEPARTMANI.Name = "TXT_KDVDEPARTMANI"
        Me.TXT_KDVDEPARTMANI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_KDVDEPARTMANI.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_KDVDEPARTMANI.Size = New System.Drawing.Size(159, 20)
        Me.TXT_KDVDEPARTMANI.TabIndex = 0
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl14.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl14.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl14.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl14.Controls.Add(Me.TXT_OPSIYON)
        Me.GroupControl14.Location = New System.Drawing.Point(15, 66)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(160, 40)
        Me.GroupControl14.TabIndex = 10
        Me.GroupControl14.Text = "Opsiyon (GÜN)"
        '
        'TXT_OPSIYON
        '
        Me.TXT_OPSIYON.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_OPSIYON.EditValue = "0"
        Me.TXT_OPSIYON.Location = New System.Drawing.Point(0, 20)
        Me.TXT_OPSIYON.Name = "TXT_OPSIYON"
        Me.TXT_OPSIYON.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_OPSIYON.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXT_OPSIYON.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_OPSIYON.Properties.Mask.EditMask = "d"
        Me.TXT_OPSIYON.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_OPSIYON.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_OPSIYON.Properties.MaxLength = 3
        Me.TXT_OPSIYON.Size = New System.Drawing.Size(160, 20)
        Me.TXT_OPSIYON.TabIndex = 0
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl18.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl18.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl18.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl18.Controls.Add(Me.TXT_PRIM)
        Me.GroupControl18.Location = New System.Drawing.Point(15, 257)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(160, 40)
        Me.GroupControl18.TabIndex = 14
        Me.GroupControl18.Text = "Prim (%)"
        '
        'TXT_PRIM
        '
        Me.TXT_PRIM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_PRIM.EditValue = "0"
        Me.TXT_PRIM.Location = New System.Drawing.Point(0, 20)
        Me.TXT_PRIM.Name = "TXT_PRIM"
        Me.TXT_PRIM.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_PRIM.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TXT_PRIM.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_PRIM.Properties.Mask.EditMask = "f"
        Me.TXT_PRIM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_PRIM.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_PRIM.Properties.MaxLength = 5
        Me.TXT_PRIM.Size = New System.Drawing.Size(160, 20)
        Me.TXT_PRIM.TabIndex = 0
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl13.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl13.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl13.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl13.Controls.Add(Me.TXT_RAFOMRU)
        Me.GroupControl13.Location = New System.Drawing.Point(15, 115)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(160, 40)
        Me.GroupControl13.TabIndex = 11
        Me.GroupControl13.Text = "Raf Ömrü (GÜN)"
        '
        'TXT_RAFOMRU
        '
        Me.TXT_RAFOMRU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_RAFOMRU.EditValue = "0"
        Me.TXT_RAFOMRU.Location = New System.Drawing.Point(0, 20)
        Me.TXT_RAFOMRU.Name = "TXT_RAFOMRU"
        Me.TXT_RAFOMRU.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_RAFOMRU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXT_RAFOMRU.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_RAFOMRU.Properties.Mask.EditMask = "d"
        Me.TXT_RAFOMRU.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_RAFOMRU.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_RAFOMRU.Properties.MaxLength = 3
        Me.TXT_RAFOMRU.Size = New System.Drawing.Size(160, 20)
        Me.TXT_RAFOMRU.TabIndex = 0
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl15.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl15.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl15.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl15.Controls.Add(Me.TXT_GARANTI)
        Me.GroupControl15.Location = New System.Drawing.Point(15, 162)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(160, 40)
        Me.GroupControl15.TabIndex = 12
        Me.GroupControl15.Text = "Garanti (AY)"
        '
        'TXT_GARANTI
        '
        Me.TXT_GARANTI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_GARANTI.EditValue = "0"
        Me.TXT_GARANTI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_GARANTI.Name = "TXT_GARANTI"
        Me.TXT_GARANTI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_GARANTI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXT_GARANTI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_GARANTI.Properties.Mask.EditMask = "d"
        Me.TXT_GARANTI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_GARANTI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_GARANTI.Properties.MaxLength = 3
        Me.TXT_GARANTI.Size = New System.Drawing.Size(160, 20)
        Me.TXT_GARANTI.TabIndex = 0
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl16.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl16.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl16.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl16.Controls.Add(Me.TXT_TEMINSURESI)
        Me.GroupControl16.Location = New System.Drawing.Point(15, 208)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(160, 40)
        Me.GroupControl16.TabIndex = 14
        Me.GroupControl16.Text = "Temin Süresi (GÜN)"
        '
        'TXT_TEMINSURESI
        '
        Me.TXT_TEMINSURESI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_TEMINSURESI.EditValue = "0"
        Me.TXT_TEMINSURESI.Location = New System.Drawing.Point(0, 20)
        Me.TXT_TEMINSURESI.Name = "TXT_TEMINSURESI"
        Me.TXT_TEMINSURESI.Properties.Appearance.Options.UseTextOptions = True
        Me.TXT_TEMINSURESI.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TXT_TEMINSURESI.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TXT_TEMINSURESI.Properties.Mask.EditMask = "d"
        Me.TXT_TEMINSURESI.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TXT_TEMINSURESI.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TXT_TEMINSURESI.Properties.MaxLength = 3
        Me.TXT_TEMINSURESI.Size = New System.Drawing.Size(160, 20)
        Me.TXT_TEMINSURESI.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GroupControl10)
        Me.GroupBox1.Controls.Add(Me.GroupControl3)
        Me.GroupBox1.Controls.Add(Me.GroupControl7)
        Me.GroupBox1.Controls.Add(Me.GroupControl19)
        Me.GroupBox1.Controls.Add(Me.GroupControl40)
        Me.GroupBox1.Controls.Add(Me.GroupControl38)
        Me.GroupBox1.Controls.Add(Me.GroupControl37)
        Me.GroupBox1.Controls.Add(Me.GroupControl39)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(423, 342)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Özel Kodlar"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl7.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl7.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl7.Controls.Add(Me.TXT_URUNALTBASLIK)
        Me.GroupControl7.Location = New System.Drawing.Point(431, 162)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(10, 40)
        Me.GroupControl7.TabIndex = 41
        Me.GroupControl7.Text = "Ürün Alt Başlık"
        Me.GroupControl7.Visible = False
        '
        'TXT_URUNALTBASLIK
        '
        Me.TXT_URUNALTBASLIK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_URUNALTBASLIK.EditValue = ""
        Me.TXT_URUNALTBASLIK.Location = New System.Drawing.Point(0, 20)
        Me.TXT_URUNALTBASLIK.Name = "TXT_URUNALTBASLIK"
        Me.TXT_URUNALTBASLIK.Size = New System.Drawing.Size(10, 20)
        Me.TXT_URUNALTBASLIK.TabIndex = 0
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl19.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl19.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl19.Controls.Add(Me.SimpleButton3)
        Me.GroupControl19.Controls.Add(Me.TXT_OZELKOD1)
        Me.GroupControl19.Location = New System.Drawing.Point(9, 20)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(201, 40)
        Me.GroupControl19.TabIndex = 7
        Me.GroupControl19.Text = "1. Özel Kod"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.Location = New System.Drawing.Point(179, 20)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton3.TabIndex = 1
        '
        'TXT_OZELKOD1
        '
        Me.TXT_OZELKOD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_OZELKOD1.Location = New System.Drawing.Point(0, 20)
        Me.TXT_OZELKOD1.Name = "TXT_OZELKOD1"
        Me.TXT_OZELKOD1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_OZELKOD1.Properties.Appearance.Options.UseFont = True
        Me.TXT_OZELKOD1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_OZELKOD1.Size = New System.Drawing.Size(180, 20)
        Me.TXT_OZELKOD1.TabIndex = 0
        '
        'GroupControl40
        '
        Me.GroupControl40.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl40.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl40.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl40.Controls.Add(Me.SimpleButton7)
        Me.GroupControl40.Controls.Add(Me.TXT_OZELKOD5)
        Me.GroupControl40.Location = New System.Drawing.Point(9, 112)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(201, 40)
        Me.GroupControl40.TabIndex = 11
        Me.GroupControl40.Text = "5. Özel Kod"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton7.ImageOptions.Image = CType(resources.GetObject("SimpleButton7.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton7.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton7.Location = New System.Drawing.Point(179, 20)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton7.TabIndex = 1
        '
        'TXT_OZELKOD5
        '
        Me.TXT_OZELKOD5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_OZELKOD5.Location = New System.Drawing.Point(0, 20)
        Me.TXT_OZELKOD5.Name = "TXT_OZELKOD5"
        Me.TXT_OZELKOD5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_OZELKOD5.Properties.Appearance.Options.UseFont = True
        Me.TXT_OZELKOD5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_OZELKOD5.Size = New System.Drawing.Size(180, 20)
        Me.TXT_OZELKOD5.TabIndex = 0
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl38.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl38.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl38.Controls.Add(Me.SimpleButton5)
        Me.GroupControl38.Controls.Add(Me.TXT_OZELKOD3)
        Me.GroupControl38.Location = New System.Drawing.Point(9, 66)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(201, 40)
        Me.GroupControl38.TabIndex = 9
        Me.GroupControl38.Text = "3. Özel Kod (S)"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.Location = New System.Drawing.Point(179, 20)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton5.TabIndex = 1
        '
        'TXT_OZELKOD3
        '
        Me.TXT_OZELKOD3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_OZELKOD3.Location = New System.Drawing.Point(0, 20)
        Me.TXT_OZELKOD3.Name = "TXT_OZELKOD3"
        Me.TXT_OZELKOD3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_OZELKOD3.Properties.Appearance.Options.UseFont = True
        Me.TXT_OZELKOD3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD3.Size = New System.Drawing.Size(180, 20)
        Me.TXT_OZELKOD3.TabIndex = 0
        '
        'GroupControl37
        '
        Me.GroupControl37.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl37.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl37.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl37.Controls.Add(Me.SimpleButton4)
        Me.GroupControl37.Controls.Add(Me.TXT_OZELKOD2)
        Me.GroupControl37.Location = New System.Drawing.Point(216, 20)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(201, 40)
        Me.GroupControl37.TabIndex = 8
        Me.GroupControl37.Text = "2. Özel Kod"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.Location = New System.Drawing.Point(179, 20)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton4.TabIndex = 1
        '
        'TXT_OZELKOD2
        '
        Me.TXT_OZELKOD2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_OZELKOD2.Location = New System.Drawing.Point(0, 20)
        Me.TXT_OZELKOD2.Name = "TXT_OZELKOD2"
        Me.TXT_OZELKOD2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_OZELKOD2.Properties.Appearance.Options.UseFont = True
        Me.TXT_OZELKOD2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_OZELKOD2.Size = New System.Drawing.Size(180, 20)
        Me.TXT_OZELKOD2.TabIndex = 0
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl39.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl39.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl39.Controls.Add(Me.SimpleButton6)
        Me.GroupControl39.Controls.Add(Me.TXT_OZELKOD4)
        Me.GroupControl39.Location = New System.Drawing.Point(216, 66)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(201, 40)
        Me.GroupControl39.TabIndex = 10
        Me.GroupControl39.Text = "4. Özel Kod"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SimpleButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton6.ImageOptions.Image = CType(resources.GetObject("SimpleButton6.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.Location = New System.Drawing.Point(179, 20)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton6.TabIndex = 1
        '
        'TXT_OZELKOD4
        '
        Me.TXT_OZELKOD4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TXT_OZELKOD4.Location = New System.Drawing.Point(0, 20)
        Me.TXT_OZELKOD4.Name = "TXT_OZELKOD4"
        Me.TXT_OZELKOD4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_OZELKOD4.Properties.Appearance.Options.UseFont = True
        Me.TXT_OZELKOD4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TXT_OZELKOD4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TXT_OZELKOD4.Size = New System.Drawing.Size(180, 20)
        Me.TXT_OZELKOD4.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.TXT_ISTIHBARAT)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 162)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(408, 174)
        Me.GroupControl3.TabIndex = 39
        Me.GroupControl3.Text = "Açıklama :"
        '
        'TXT_ISTIHBARAT
        '
        Me.TXT_ISTIHBARAT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ISTIHBARAT.Location = New System.Drawing.Point(2, 20)
        Me.TXT_ISTIHBARAT.Name = "TXT_ISTIHBARAT"
        Me.TXT_ISTIHBARAT.Size = New System.Drawing.Size(404, 152)
        Me.TXT_ISTIHBARAT.TabIndex = 0
        '
        'GroupControl23
        '
        Me.GroupControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl23.Controls.Add(Me.SimpleButton17)
        Me.GroupControl23.Controls.Add(Me.SimpleButton12)
        Me.GroupControl23.Controls.Add(Me.Button1)
        Me.GroupControl23.Controls.Add(Me.RESIMLERGD)
        Me.GroupControl23.Location = New System.Drawing.Point(8, 7)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(615, 418)
        Me.GroupControl23.TabIndex = 1
        Me.GroupControl23.Text = "Ürün Resimleri"
        '
        'SimpleButton17
        '
        Me.SimpleButton17.ImageOptions.Image = CType(resources.GetObject("SimpleButton17.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton17.Location = New System.Drawing.Point(477, 381)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(133, 32)
        Me.SimpleButton17.TabIndex = 5
        Me.SimpleButton17.Text = "Resim Sil"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.ImageOptions.Image = CType(resources.GetObject("SimpleButton12.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton12.Location = New System.Drawing.Point(5, 381)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(133, 32)
        Me.SimpleButton12.TabIndex = 4
        Me.SimpleButton12.Text = "Resim Ekle"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(630, -13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 21)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'RESIMLERGD
        '
        Me.RESIMLERGD.Location = New System.Drawing.Point(5, 23)
        Me.RESIMLERGD.MainView = Me.RESIMLERGW
        Me.RESIMLERGD.Name = "RESIMLERGD"
        Me.RESIMLERGD.Size = New System.Drawing.Size(605, 352)
        Me.RESIMLERGD.TabIndex = 2
        Me.RESIMLERGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.RESIMLERGW})
        '
        'RESIMLERGW
        '
        Me.RESIMLERGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.RESIMLERGW.CardMinSize = New System.Drawing.Size(185, 225)
        Me.RESIMLERGW.GridControl = Me.RESIMLERGD
        Me.RESIMLERGW.Name = "RESIMLERGW"
        Me.RESIMLERGW.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.RESIMLERGW.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.RESIMLERGW.OptionsBehavior.Editable = False
        Me.RESIMLERGW.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.RESIMLERGW.OptionsView.ShowCardCaption = False
        Me.RESIMLERGW.OptionsView.ShowCardExpandButton = False
        Me.RESIMLERGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.RESIMLERGW.OptionsView.ShowHeaderPanel = False
        Me.RESIMLERGW.OptionsView.ShowViewCaption = True
        Me.RESIMLERGW.TemplateCard = Me.LayoutViewCard1
        Me.RESIMLERGW.ViewCaption = "Ürün Resimleri"
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.GroupBordersVisible = False
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Name = "LayoutViewCard1"
        '
        'TEMINEDILENFIRMAGD
        '
        Me.TEMINEDILENFIRMAGD.Location = New System.Drawing.Point(8, 64)
        Me.TEMINEDILENFIRMAGD.MainView = Me.TEMINEDILENFIRMAGW
        Me.TEMINEDILENFIRMAGD.Name = "TEMINEDILENFIRMAGD"
        Me.TEMINEDILENFIRMAGD.Size = New System.Drawing.Size(614, 360)
        Me.TEMINEDILENFIRMAGD.TabIndex = 3
        Me.TEMINEDILENFIRMAGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TEMINEDILENFIRMAGW})
        '
        'TEMINEDILENFIRMAGW
        '
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.Options.UseFont = True
        Me.TEMINEDILENFIRMAGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.TEMINEDILENFIRMAGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.TEMINEDILENFIRMAGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEMINEDILENFIRMAGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEMINEDILENFIRMAGW.Appearance.Row.Options.UseBackColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.Row.Options.UseBorderColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.Row.Options.UseForeColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.Options.UseFont = True
        Me.TEMINEDILENFIRMAGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.TEMINEDILENFIRMAGW.GridControl = Me.TEMINEDILENFIRMAGD
        Me.TEMINEDILENFIRMAGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.TEMINEDILENFIRMAGW.Name = "TEMINEDILENFIRMAGW"
        Me.TEMINEDILENFIRMAGW.OptionsBehavior.Editable = False
        Me.TEMINEDILENFIRMAGW.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.TEMINEDILENFIRMAGW.OptionsCustomization.AllowFilter = False
        Me.TEMINEDILENFIRMAGW.OptionsCustomization.AllowGroup = False
        Me.TEMINEDILENFIRMAGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.[Nothing]
        Me.TEMINEDILENFIRMAGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.TEMINEDILENFIRMAGW.OptionsFilter.AllowFilterEditor = False
        Me.TEMINEDILENFIRMAGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.TEMINEDILENFIRMAGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.TEMINEDILENFIRMAGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.TEMINEDILENFIRMAGW.OptionsFind.AllowFindPanel = False
        Me.TEMINEDILENFIRMAGW.OptionsFind.ClearFindOnClose = False
        Me.TEMINEDILENFIRMAGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.TEMINEDILENFIRMAGW.OptionsFind.HighlightFindResults = False
        Me.TEMINEDILENFIRMAGW.OptionsFind.ShowClearButton = False
        Me.TEMINEDILENFIRMAGW.OptionsFind.ShowCloseButton = False
        Me.TEMINEDILENFIRMAGW.OptionsFind.ShowFindButton = False
        Me.TEMINEDILENFIRMAGW.OptionsHint.ShowFooterHints = False
        Me.TEMINEDILENFIRMAGW.OptionsLayout.Columns.AddNewColumns = False
        Me.TEMINEDILENFIRMAGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.TEMINEDILENFIRMAGW.OptionsMenu.EnableFooterMenu = False
        Me.TEMINEDILENFIRMAGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.TEMINEDILENFIRMAGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.TEMINEDILENFIRMAGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.TEMINEDILENFIRMAGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.TEMINEDILENFIRMAGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.TEMINEDILENFIRMAGW.OptionsPrint.PrintFooter = False
        Me.TEMINEDILENFIRMAGW.OptionsPrint.PrintGroupFooter = False
        Me.TEMINEDILENFIRMAGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TEMINEDILENFIRMAGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.TEMINEDILENFIRMAGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.TEMINEDILENFIRMAGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.TEMINEDILENFIRMAGW.OptionsView.ShowGroupPanel = False
        '
        'GroupControl30
        '
        Me.GroupControl30.Controls.Add(Me.SimpleButton11)
        Me.GroupControl30.Controls.Add(Me.BTN_TEFSIL)
        Me.GroupControl30.Controls.Add(Me.BTN_TEFEKLE)
        Me.GroupControl30.Location = New System.Drawing.Point(8, 7)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(614, 58)
        Me.GroupControl30.TabIndex = 0
        Me.GroupControl30.Text = "Temin Edilen Firma İşlemleri"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton11.ImageOptions.Image = CType(resources.GetObject("SimpleButton11.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton11.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton11.Location = New System.Drawing.Point(586, 3)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(24, 15)
        Me.SimpleButton11.TabIndex = 11
        '
        'BTN_TEFSIL
        '
        Me.BTN_TEFSIL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_TEFSIL.ImageOptions.Image = CType(resources.GetObject("BTN_TEFSIL.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_TEFSIL.Location = New System.Drawing.Point(504, 21)
        Me.BTN_TEFSIL.Name = "BTN_TEFSIL"
        Me.BTN_TEFSIL.Size = New System.Drawing.Size(107, 34)
        Me.BTN_TEFSIL.TabIndex = 1
        Me.BTN_TEFSIL.Text = "Firma Sil"
        '
        'BTN_TEFEKLE
        '
        Me.BTN_TEFEKLE.ImageOptions.Image = CType(resources.GetObject("BTN_TEFEKLE.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_TEFEKLE.Location = New System.Drawing.Point(395, 21)
        Me.BTN_TEFEKLE.Name = "BTN_TEFEKLE"
        Me.BTN_TEFEKLE.Size = New System.Drawing.Size(107, 34)
        Me.BTN_TEFEKLE.TabIndex = 0
        Me.BTN_TEFEKLE.Text = "Yeni Firma Ekle"
        '
        'URUNKATEGORIGD
        '
        Me.URUNKATEGORIGD.Location = New System.Drawing.Point(7, 140)
        Me.URUNKATEGORIGD.MainView = Me.URUNKATEGORIGW
        Me.URUNKATEGORIGD.Name = "URUNKATEGORIGD"
        Me.URUNKATEGORIGD.Size = New System.Drawing.Size(617, 285)
        Me.URUNKATEGORIGD.TabIndex = 7
        Me.URUNKATEGORIGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.URUNKATEGORIGW})
        '
        'URUNKATEGORIGW
        '
        Me.URUNKATEGORIGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.URUNKATEGORIGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.URUNKATEGORIGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.URUNKATEGORIGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.URUNKATEGORIGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.URUNKATEGORIGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.URUNKATEGORIGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.URUNKATEGORIGW.Appearance.FocusedRow.Options.UseFont = True
        Me.URUNKATEGORIGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.URUNKATEGORIGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.URUNKATEGORIGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.URUNKATEGORIGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.URUNKATEGORIGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.URUNKATEGORIGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.URUNKATEGORIGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.URUNKATEGORIGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.URUNKATEGORIGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.URUNKATEGORIGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.URUNKATEGORIGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.URUNKATEGORIGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.URUNKATEGORIGW.Appearance.Row.Options.UseBackColor = True
        Me.URUNKATEGORIGW.Appearance.Row.Options.UseBorderColor = True
        Me.URUNKATEGORIGW.Appearance.Row.Options.UseForeColor = True
        Me.URUNKATEGORIGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.URUNKATEGORIGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.URUNKATEGORIGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.URUNKATEGORIGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.URUNKATEGORIGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.URUNKATEGORIGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.URUNKATEGORIGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.URUNKATEGORIGW.Appearance.SelectedRow.Options.UseFont = True
        Me.URUNKATEGORIGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.URUNKATEGORIGW.GridControl = Me.URUNKATEGORIGD
        Me.URUNKATEGORIGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.URUNKATEGORIGW.Name = "URUNKATEGORIGW"
        Me.URUNKATEGORIGW.OptionsBehavior.Editable = False
        Me.URUNKATEGORIGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.[Nothing]
        Me.URUNKATEGORIGW.OptionsFilter.ShowAllTableValuesInFilterPopup = True
    End Sub

End Class
