Partial Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokKarti))
        CType(Me.txtN11Kategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtN11Kategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtN11Kategori.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtN11Kategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtN11Kategori.Size = New System.Drawing.Size(106, 20)
        Me.txtN11Kategori.TabIndex = 29
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(4, 142)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl8.TabIndex = 28
        Me.LabelControl8.Text = "Kategori :"
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(5, 310)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl7.TabIndex = 27
        Me.LabelControl7.Text = "Kargo Şablonu :"
        Me.txtN11KargoSablonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtN11KargoSablonu.EditValue = ""
        Me.txtN11KargoSablonu.Location = New System.Drawing.Point(4, 326)
        Me.txtN11KargoSablonu.Name = "txtN11KargoSablonu"
        CType(Me.txtN11KargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        CType(Me.txtN11KargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseFont = True
        CType(Me.txtN11KargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.txtN11KargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtN11KargoSablonu.Size = New System.Drawing.Size(141, 20)
        Me.txtN11KargoSablonu.TabIndex = 26
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 100)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl2.TabIndex = 25
        Me.LabelControl2.Text = "Varsayılan Birim :"
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(-27, -24)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(201, 120)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        Me.tabGG.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tabGG.Appearance.Options.UseBackColor = True
        Me.tabGG.Controls.Add(Me.txtGGIndirimKodu)
        Me.tabGG.Controls.Add(Me.txtGGIndirim)
        Me.tabGG.Controls.Add(Me.txtGGKategoriKodu)
        Me.tabGG.Controls.Add(Me.txtGGKategori)
        Me.tabGG.Controls.Add(Me.txtGGBirimi)
        Me.tabGG.Controls.Add(Me.LabelControl20)
        Me.tabGG.Controls.Add(Me.txtGGSecenekler)
        Me.tabGG.Controls.Add(Me.txtGGKargoSablonu)
        Me.tabGG.Controls.Add(Me.LabelControl14)
        Me.tabGG.Controls.Add(Me.LabelControl3)
        Me.tabGG.Controls.Add(Me.LabelControl15)
        Me.tabGG.Controls.Add(Me.LabelControl9)
        Me.tabGG.Controls.Add(Me.PictureBox2)
        Me.tabGG.Enabled = False
        Me.tabGG.Location = New System.Drawing.Point(163, 75)
        Me.tabGG.Name = "tabGG"
        Me.tabGG.ShowCaption = False
        Me.tabGG.Size = New System.Drawing.Size(150, 351)
        Me.tabGG.TabIndex = 34
        Me.tabGG.Text = "Sipariş Verilmesin"
        Me.txtGGIndirimKodu.EditValue = "0"
        Me.txtGGIndirimKodu.Enabled = False
        Me.txtGGIndirimKodu.Location = New System.Drawing.Point(5, 201)
        Me.txtGGIndirimKodu.Name = "txtGGIndirimKodu"
        CType(Me.txtGGIndirimKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.txtGGIndirimKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        Me.txtGGIndirimKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtGGIndirimKodu.TabIndex = 44
        Me.txtGGIndirim.EditValue = "0,00"
        Me.txtGGIndirim.Location = New System.Drawing.Point(40, 201)
        Me.txtGGIndirim.Name = "txtGGIndirim"
        CType(Me.txtGGIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtGGIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtGGIndirim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtGGIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtGGIndirim.Size = New System.Drawing.Size(106, 20)
        Me.txtGGIndirim.TabIndex = 43
        Me.txtGGKategoriKodu.EditValue = "0"
        Me.txtGGKategoriKodu.Enabled = False
        Me.txtGGKategoriKodu.Location = New System.Drawing.Point(5, 159)
        Me.txtGGKategoriKodu.Name = "txtGGKategoriKodu"
        CType(Me.txtGGKategoriKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.txtGGKategoriKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        Me.txtGGKategoriKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtGGKategoriKodu.TabIndex = 39
        Me.txtGGKategori.EditValue = "Seçilmemiş"
        Me.txtGGKategori.Location = New System.Drawing.Point(40, 159)
        Me.txtGGKategori.Name = "txtGGKategori"
        CType(Me.txtGGKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtGGKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtGGKategori.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtGGKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtGGKategori.Size = New System.Drawing.Size(106, 20)
        Me.txtGGKategori.TabIndex = 38
        Me.txtGGBirimi.EditValue = "Ana Birim"
        Me.txtGGBirimi.Location = New System.Drawing.Point(5, 116)
        Me.txtGGBirimi.Name = "txtGGBirimi"
        CType(Me.txtGGBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtGGBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtGGBirimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtGGBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtGGBirimi.Size = New System.Drawing.Size(141, 20)
        Me.txtGGBirimi.TabIndex = 36
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(6, 310)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl20.TabIndex = 35
        Me.LabelControl20.Text = "Kargo Şablonu :"
        Me.txtGGSecenekler.Location = New System.Drawing.Point(5, 242)
        Me.txtGGSecenekler.Name = "txtGGSecenekler"
        CType(Me.txtGGSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtGGSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtGGSecenekler.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtGGSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtGGSecenekler.Size = New System.Drawing.Size(141, 20)
        Me.txtGGSecenekler.TabIndex = 37
        Me.txtGGKargoSablonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtGGKargoSablonu.EditValue = ""
        Me.txtGGKargoSablonu.Location = New System.Drawing.Point(5, 326)
        Me.txtGGKargoSablonu.Name = "txtGGKargoSablonu"
        CType(Me.txtGGKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        CType(Me.txtGGKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseFont = True
        CType(Me.txtGGKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.txtGGKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtGGKargoSablonu.Size = New System.Drawing.Size(141, 20)
        Me.txtGGKargoSablonu.TabIndex = 34
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(6, 226)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl14.TabIndex = 36
        Me.LabelControl14.Text = "Özellikler :"
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(6, 100)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl3.TabIndex = 27
        Me.LabelControl3.Text = "Varsayılan Birim :"
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(5, 185)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl15.TabIndex = 34
        Me.LabelControl15.Text = "İndirim :"
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(5, 142)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl9.TabIndex = 30
        Me.LabelControl9.Text = "Kategori :"
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-27, -24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(201, 120)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        Me.tabHB.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tabHB.Appearance.Options.UseBackColor = True
        Me.tabHB.Controls.Add(Me.txtHBIndirimKodu)
        Me.tabHB.Controls.Add(Me.txtHBIndirim)
        Me.tabHB.Controls.Add(Me.txtHBKategoriKodu)
        Me.tabHB.Controls.Add(Me.txtHBKategori)
        Me.tabHB.Controls.Add(Me.txtHBBirimi)
        Me.tabHB.Controls.Add(Me.LabelControl21)
        Me.tabHB.Controls.Add(Me.txtHBSecenekler)
        Me.tabHB.Controls.Add(Me.txtHBKargoSablonu)
        Me.tabHB.Controls.Add(Me.LabelControl16)
        Me.tabHB.Controls.Add(Me.LabelControl10)
        Me.tabHB.Controls.Add(Me.LabelControl17)
        Me.tabHB.Controls.Add(Me.LabelControl5)
        Me.tabHB.Controls.Add(Me.PictureBox1)
        Me.tabHB.Enabled = False
        Me.tabHB.Location = New System.Drawing.Point(319, 75)
        Me.tabHB.Name = "tabHB"
        Me.tabHB.ShowCaption = False
        Me.tabHB.Size = New System.Drawing.Size(150, 351)
        Me.tabHB.TabIndex = 33
        Me.tabHB.Text = "Sipariş Verilmesin"
        Me.txtHBIndirimKodu.EditValue = "0"
        Me.txtHBIndirimKodu.Enabled = False
        Me.txtHBIndirimKodu.Location = New System.Drawing.Point(4, 201)
        Me.txtHBIndirimKodu.Name = "txtHBIndirimKodu"
        CType(Me.txtHBIndirimKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.txtHBIndirimKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        Me.txtHBIndirimKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtHBIndirimKodu.TabIndex = 45
        Me.txtHBIndirim.EditValue = "0,00"
        Me.txtHBIndirim.Location = New System.Drawing.Point(39, 201)
        Me.txtHBIndirim.Name = "txtHBIndirim"
        CType(Me.txtHBIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtHBIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtHBIndirim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtHBIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtHBIndirim.Size = New System.Drawing.Size(106, 20)
        Me.txtHBIndirim.TabIndex = 44
        Me.txtHBKategoriKodu.EditValue = "0"
        Me.txtHBKategoriKodu.Enabled = False
        Me.txtHBKategoriKodu.Location = New System.Drawing.Point(4, 159)
        Me.txtHBKategoriKodu.Name = "txtHBKategoriKodu"
        CType(Me.txtHBKategoriKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.txtHBKategoriKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        Me.txtHBKategoriKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtHBKategoriKodu.TabIndex = 43
        Me.txtHBKategori.EditValue = "Seçilmemiş"
        Me.txtHBKategori.Location = New System.Drawing.Point(39, 159)
        Me.txtHBKategori.Name = "txtHBKategori"
        CType(Me.txtHBKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtHBKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtHBKategori.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtHBKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtHBKategori.Size = New System.Drawing.Size(106, 20)
        Me.txtHBKategori.TabIndex = 42
        Me.txtHBBirimi.EditValue = "Ana Birim"
        Me.txtHBBirimi.Location = New System.Drawing.Point(4, 116)
        Me.txtHBBirimi.Name = "txtHBBirimi"
        CType(Me.txtHBBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtHBBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtHBBirimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtHBBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtHBBirimi.Size = New System.Drawing.Size(141, 20)
        Me.txtHBBirimi.TabIndex = 38
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(5, 310)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl21.TabIndex = 39
        Me.LabelControl21.Text = "Kargo Şablonu :"
        Me.txtHBSecenekler.Location = New System.Drawing.Point(4, 242)
        Me.txtHBSecenekler.Name = "txtHBSecenekler"
        CType(Me.txtHBSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtHBSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtHBSecenekler.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtHBSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtHBSecenekler.Size = New System.Drawing.Size(141, 20)
        Me.txtHBSecenekler.TabIndex = 41
        Me.txtHBKargoSablonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtHBKargoSablonu.EditValue = ""
        Me.txtHBKargoSablonu.Location = New System.Drawing.Point(4, 326)
        Me.txtHBKargoSablonu.Name = "txtHBKargoSablonu"
        CType(Me.txtHBKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        CType(Me.txtHBKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseFont = True
        CType(Me.txtHBKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.txtHBKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtHBKargoSablonu.Size = New System.Drawing.Size(141, 20)
        Me.txtHBKargoSablonu.TabIndex = 38
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(5, 226)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl16.TabIndex = 40
        Me.LabelControl16.Text = "Özellikler :"
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(4, 142)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl10.TabIndex = 32
        Me.LabelControl10.Text = "Kategori :"
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(4, 185)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl17.TabIndex = 38
        Me.LabelControl17.Text = "İndirim :"
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(5, 100)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl5.TabIndex = 29
        Me.LabelControl5.Text = "Varsayılan Birim :"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-27, -24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(201, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        Me.tabEPTT.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tabEPTT.Appearance.Options.UseBackColor = True
        Me.tabEPTT.Controls.Add(Me.txtEPTTIndirimKodu)
        Me.tabEPTT.Controls.Add(Me.txtEPTTIndirim)
        Me.tabEPTT.Controls.Add(Me.txtEPTTKategoriKodu)
        Me.tabEPTT.Controls.Add(Me.txtEPTTKategori)
        Me.tabEPTT.Controls.Add(Me.txtEPTTBirimi)
        Me.tabEPTT.Controls.Add(Me.LabelControl22)
        Me.tabEPTT.Controls.Add(Me.txtEPTTSecenekler)
        Me.tabEPTT.Controls.Add(Me.txtEPTTKargoSablonu)
        Me.tabEPTT.Controls.Add(Me.LabelControl18)
        Me.tabEPTT.Controls.Add(Me.LabelControl11)
        Me.tabEPTT.Controls.Add(Me.LabelControl19)
        Me.tabEPTT.Controls.Add(Me.LabelControl6)
        Me.tabEPTT.Controls.Add(Me.PictureBox3)
        Me.tabEPTT.Enabled = False
        Me.tabEPTT.Location = New System.Drawing.Point(475, 75)
        Me.tabEPTT.Name = "tabEPTT"
        Me.tabEPTT.ShowCaption = False
        Me.tabEPTT.Size = New System.Drawing.Size(150, 351)
        Me.tabEPTT.TabIndex = 31
        Me.tabEPTT.Text = "Sipariş Verilmesin"
        Me.txtEPTTIndirimKodu.EditValue = "0"
        Me.txtEPTTIndirimKodu.Enabled = False
        Me.txtEPTTIndirimKodu.Location = New System.Drawing.Point(5, 201)
        Me.txtEPTTIndirimKodu.Name = "txtEPTTIndirimKodu"
        CType(Me.txtEPTTIndirimKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.txtEPTTIndirimKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        Me.txtEPTTIndirimKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtEPTTIndirimKodu.TabIndex = 49
        Me.txtEPTTIndirim.EditValue = "0,00"
        Me.txtEPTTIndirim.Location = New System.Drawing.Point(40, 201)
        Me.txtEPTTIndirim.Name = "txtEPTTIndirim"
        CType(Me.txtEPTTIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtEPTTIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtEPTTIndirim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtEPTTIndirim.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtEPTTIndirim.Size = New System.Drawing.Size(106, 20)
        Me.txtEPTTIndirim.TabIndex = 48
        Me.txtEPTTKategoriKodu.EditValue = "0"
        Me.txtEPTTKategoriKodu.Enabled = False
        Me.txtEPTTKategoriKodu.Location = New System.Drawing.Point(5, 159)
        Me.txtEPTTKategoriKodu.Name = "txtEPTTKategoriKodu"
        CType(Me.txtEPTTKategoriKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.White
        CType(Me.txtEPTTKategoriKodu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        Me.txtEPTTKategoriKodu.Size = New System.Drawing.Size(36, 20)
        Me.txtEPTTKategoriKodu.TabIndex = 47
        Me.txtEPTTKategori.EditValue = "Seçilmemiş"
        Me.txtEPTTKategori.Location = New System.Drawing.Point(40, 159)
        Me.txtEPTTKategori.Name = "txtEPTTKategori"
        CType(Me.txtEPTTKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtEPTTKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtEPTTKategori.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtEPTTKategori.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtEPTTKategori.Size = New System.Drawing.Size(106, 20)
        Me.txtEPTTKategori.TabIndex = 46
        Me.txtEPTTBirimi.EditValue = "Ana Birim"
        Me.txtEPTTBirimi.Location = New System.Drawing.Point(5, 116)
        Me.txtEPTTBirimi.Name = "txtEPTTBirimi"
        CType(Me.txtEPTTBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtEPTTBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtEPTTBirimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtEPTTBirimi.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtEPTTBirimi.Size = New System.Drawing.Size(141, 20)
        Me.txtEPTTBirimi.TabIndex = 42
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(6, 310)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl22.TabIndex = 43
        Me.LabelControl22.Text = "Kargo Şablonu :"
        Me.txtEPTTSecenekler.Location = New System.Drawing.Point(5, 242)
        Me.txtEPTTSecenekler.Name = "txtEPTTSecenekler"
        CType(Me.txtEPTTSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.BackColor = System.Drawing.Color.White
        CType(Me.txtEPTTSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseBackColor = True
        Me.txtEPTTSecenekler.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        CType(Me.txtEPTTSecenekler.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).ReadOnly = True
        Me.txtEPTTSecenekler.Size = New System.Drawing.Size(141, 20)
        Me.txtEPTTSecenekler.TabIndex = 45
        Me.txtEPTTKargoSablonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtEPTTKargoSablonu.EditValue = ""
        Me.txtEPTTKargoSablonu.Location = New System.Drawing.Point(5, 326)
        Me.txtEPTTKargoSablonu.Name = "txtEPTTKargoSablonu"
        CType(Me.txtEPTTKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        CType(Me.txtEPTTKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseFont = True
        CType(Me.txtEPTTKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.txtEPTTKargoSablonu.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtEPTTKargoSablonu.Size = New System.Drawing.Size(141, 20)
        Me.txtEPTTKargoSablonu.TabIndex = 42
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(6, 226)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl18.TabIndex = 44
        Me.LabelControl18.Text = "Özellikler :"
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(5, 142)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl11.TabIndex = 34
        Me.LabelControl11.Text = "Kategori :"
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(5, 185)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl19.TabIndex = 42
        Me.LabelControl19.Text = "İndirim :"
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(6, 100)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "Varsayılan Birim :"
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-27, -24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(201, 120)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 23
        Me.PictureBox3.TabStop = False
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(499, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(107, 21)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Yeni Birim Ekle"
        Me.KAYDETBUTONUAKTIF.Enabled = True
        Me.SimpleButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton13.ImageOptions.Image = CType(resources.GetObject("SimpleButton13.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton13.Location = New System.Drawing.Point(2, 382)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(173, 46)
        Me.SimpleButton13.TabIndex = 7
        Me.SimpleButton13.Text = "Detay Sekmelerini Aç"
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ŞablonaGöreÜretToolStripMenuItem, Me.StokKodunaGöreÜretToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(195, 48)
        Me.ŞablonaGöreÜretToolStripMenuItem.Name = "ŞablonaGöreÜretToolStripMenuItem"
        Me.ŞablonaGöreÜretToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ŞablonaGöreÜretToolStripMenuItem.Text = "Şablona Göre Üret"
        Me.StokKodunaGöreÜretToolStripMenuItem.Name = "StokKodunaGöreÜretToolStripMenuItem"
        Me.StokKodunaGöreÜretToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.StokKodunaGöreÜretToolStripMenuItem.Text = "Stok Koduna Göre Üret"
        Me.ETICSTOKAC.AutoSize = True
        Me.ETICSTOKAC.Location = New System.Drawing.Point(779, -4)
        Me.ETICSTOKAC.Name = "ETICSTOKAC"
        Me.ETICSTOKAC.Size = New System.Drawing.Size(13, 13)
        Me.ETICSTOKAC.TabIndex = 50
        Me.ETICSTOKAC.Text = "0"
        Me.ETICSTOKAC.Visible = False
        Me.GroupControl11.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl11.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl11.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl11.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.GroupControl11.Controls.Add(Me.txtGTIP)
        Me.GroupControl11.Location = New System.Drawing.Point(15, 303)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(160, 40)
        Me.GroupControl11.TabIndex = 16
        Me.GroupControl11.Text = "GTIP Kodu"
        Me.txtGTIP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGTIP.EditValue = ""
        Me.txtGTIP.Location = New System.Drawing.Point(0, 20)
        Me.txtGTIP.Name = "txtGTIP"
        CType(Me.txtGTIP.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.txtGTIP.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        CType(Me.txtGTIP.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGTIP.Properties.MaxLength = 12
        Me.txtGTIP.Size = New System.Drawing.Size(160, 20)
        Me.txtGTIP.TabIndex = 0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_IPTAL
        Me.ClientSize = New System.Drawing.Size(829, 606)
        Me.ControlBox = False
        Me.Controls.Add(Me.ETICSTOKAC)
        Me.Controls.Add(Me.IND)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.KATARIHI)
        Me.Controls.Add(Me.AKTARGD)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmStokKarti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yeni Stok Kartı"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TXT_STOKTIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_MALINCINSI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TXT_STOKKODU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.CHCK_SIPVERILMESIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.CHCK_SIPALINMASIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtETicaretUrunu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtTeraziMesajNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.TXT_KDVDEPARTMANI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.TXT_OPSIYON.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.TXT_PRIM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.TXT_RAFOMRU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.TXT_GARANTI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.TXT_TEMINSURESI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.TXT_URUNALTBASLIK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.TXT_OZELKOD1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.TXT_OZELKOD5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.TXT_OZELKOD3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.TXT_OZELKOD2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
