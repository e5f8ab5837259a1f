<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBordroKrediKartDuzenle
    Inherits DevExpress.XtraEditors.XtraForm

    'Form, sınıfın bileşen listesini temizleyen override Dispose yöntemine sahiptir.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı'nı kullanarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmBordroKrediKartDuzenle))
        Me.txtSKTAY = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSKTYIL = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKTaksit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKTutar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKIslemTarihi = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKBelgeNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKKartNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKKartAdi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKBankaAdi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NERDENGELDI = New DevExpress.XtraEditors.LabelControl()
        Me.IND = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtSKTAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSKTYIL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKTaksit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKTutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKIslemTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKIslemTarihi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKBelgeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKKartNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKKartAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKKBankaAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSKTAY
        '
        Me.txtSKTAY.EditValue = "01"
        Me.txtSKTAY.Location = New System.Drawing.Point(278, 152)
        Me.txtSKTAY.Name = "txtSKTAY"
        Me.txtSKTAY.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSKTAY.Properties.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.txtSKTAY.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSKTAY.Size = New System.Drawing.Size(46, 20)
        Me.txtSKTAY.TabIndex = 508
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(312, 221)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(89, 37)
        Me.SimpleButton1.TabIndex = 520
        Me.SimpleButton1.Text = "Tamam"
        '
        'txtSKTYIL
        '
        Me.txtSKTYIL.EditValue = "2018"
        Me.txtSKTYIL.Location = New System.Drawing.Point(340, 152)
        Me.txtSKTYIL.Name = "txtSKTYIL"
        Me.txtSKTYIL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSKTYIL.Properties.Items.AddRange(New Object() {"2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050"})
        Me.txtSKTYIL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSKTYIL.Size = New System.Drawing.Size(61, 20)
        Me.txtSKTYIL.TabIndex = 509
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(45, 183)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl31.TabIndex = 519
        Me.LabelControl31.Text = "* Taksit :"
        '
        'txtKKTaksit
        '
        Me.txtKKTaksit.EditValue = "Tek Çekim"
        Me.txtKKTaksit.Location = New System.Drawing.Point(95, 180)
        Me.txtKKTaksit.Name = "txtKKTaksit"
        Me.txtKKTaksit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKTaksit.Properties.Items.AddRange(New Object() {"Tek Çekim", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.txtKKTaksit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtKKTaksit.Size = New System.Drawing.Size(123, 20)
        Me.txtKKTaksit.TabIndex = 510
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(230, 183)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl30.TabIndex = 518
        Me.LabelControl30.Text = "* Tutar :"
        '
        'txtKKTutar
        '
        Me.txtKKTutar.EditValue = "0"
        Me.txtKKTutar.Location = New System.Drawing.Point(278, 178)
        Me.txtKKTutar.Name = "txtKKTutar"
        Me.txtKKTutar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtKKTutar.Properties.Appearance.Options.UseFont = True
        Me.txtKKTutar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKKTutar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKKTutar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKKTutar.Properties.Mask.EditMask = "n2"
        Me.txtKKTutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtKKTutar.Size = New System.Drawing.Size(123, 22)
        Me.txtKKTutar.TabIndex = 511
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(235, 155)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl28.TabIndex = 517
        Me.LabelControl28.Text = "S.K.T. :"
        '
        'txtKKIslemTarihi
        '
        Me.txtKKIslemTarihi.EditValue = New Date(2017, 2, 12, 3, 41, 31, 528)
        Me.txtKKIslemTarihi.Location = New System.Drawing.Point(95, 152)
        Me.txtKKIslemTarihi.Name = "txtKKIslemTarihi"
        Me.txtKKIslemTarihi.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtKKIslemTarihi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKIslemTarihi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKIslemTarihi.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtKKIslemTarihi.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None)
        Me.txtKKIslemTarihi.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.txtKKIslemTarihi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtKKIslemTarihi.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtKKIslemTarihi.Size = New System.Drawing.Size(123, 20)
        Me.txtKKIslemTarihi.TabIndex = 507
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Location = New System.Drawing.Point(28, 155)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl27.TabIndex = 516
        Me.LabelControl27.Text = "İşlem Tarihi :"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 221)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 37)
        Me.SimpleButton2.TabIndex = 521
        Me.SimpleButton2.Text = "İptal"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(29, 129)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl26.TabIndex = 515
        Me.LabelControl26.Text = "Onay Kodu :"
        '
        'txtKKBelgeNo
        '
        Me.txtKKBelgeNo.Location = New System.Drawing.Point(95, 126)
        Me.txtKKBelgeNo.Name = "txtKKBelgeNo"
        Me.txtKKBelgeNo.Size = New System.Drawing.Size(306, 20)
        Me.txtKKBelgeNo.TabIndex = 506
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(46, 103)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl25.TabIndex = 514
        Me.LabelControl25.Text = "Kart No :"
        '
        'txtKKKartNo
        '
        Me.txtKKKartNo.Location = New System.Drawing.Point(95, 100)
        Me.txtKKKartNo.Name = "txtKKKartNo"
        Me.txtKKKartNo.Size = New System.Drawing.Size(306, 20)
        Me.txtKKKartNo.TabIndex = 504
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(35, 77)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl24.TabIndex = 513
        Me.LabelControl24.Text = "* Kart Adı :"
        '
        'txtKKKartAdi
        '
        Me.txtKKKartAdi.Enabled = False
        Me.txtKKKartAdi.Location = New System.Drawing.Point(95, 74)
        Me.txtKKKartAdi.Name = "txtKKKartAdi"
        Me.txtKKKartAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKKartAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtKKKartAdi.Size = New System.Drawing.Size(306, 20)
        Me.txtKKKartAdi.TabIndex = 503
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(26, 51)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl23.TabIndex = 512
        Me.LabelControl23.Text = "* Banka Adı :"
        '
        'txtKKBankaAdi
        '
        Me.txtKKBankaAdi.Enabled = False
        Me.txtKKBankaAdi.Location = New System.Drawing.Point(95, 48)
        Me.txtKKBankaAdi.Name = "txtKKBankaAdi"
        Me.txtKKBankaAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKBankaAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtKKBankaAdi.Size = New System.Drawing.Size(306, 20)
        Me.txtKKBankaAdi.TabIndex = 502
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Olive
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(389, 25)
        Me.Label3.TabIndex = 505
        Me.Label3.Text = "Kredi Kartı"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NERDENGELDI
        '
        Me.NERDENGELDI.Location = New System.Drawing.Point(167, 245)
        Me.NERDENGELDI.Name = "NERDENGELDI"
        Me.NERDENGELDI.Size = New System.Drawing.Size(69, 13)
        Me.NERDENGELDI.TabIndex = 522
        Me.NERDENGELDI.Text = "NERDENGELDI"
        Me.NERDENGELDI.Visible = False
        '
        'IND
        '
        Me.IND.Location = New System.Drawing.Point(139, 245)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(6, 13)
        Me.IND.TabIndex = 523
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'IF_frmBordroKrediKartDuzenle
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(413, 270)
        Me.Controls.Add(Me.IND)
        Me.Controls.Add(Me.NERDENGELDI)
        Me.Controls.Add(Me.txtSKTAY)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.txtSKTYIL)
        Me.Controls.Add(Me.LabelControl31)
        Me.Controls.Add(Me.txtKKTaksit)
        Me.Controls.Add(Me.LabelControl30)
        Me.Controls.Add(Me.txtKKTutar)
        Me.Controls.Add(Me.LabelControl28)
        Me.Controls.Add(Me.txtKKIslemTarihi)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.LabelControl26)
        Me.Controls.Add(Me.txtKKBelgeNo)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.txtKKKartNo)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.txtKKKartAdi)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.txtKKBankaAdi)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "IF_frmBordroKrediKartDuzenle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kredi Kartı Düzenle"
        Me.TopMost = True
        CType(Me.txtSKTAY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSKTYIL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKTaksit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKTutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKIslemTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKIslemTarihi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKBelgeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKKartNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKKartAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKKBankaAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSKTAY As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSKTYIL As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKTaksit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKTutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKIslemTarihi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKBelgeNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKKartNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKKartAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKBankaAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents NERDENGELDI As DevExpress.XtraEditors.LabelControl
    Public WithEvents IND As DevExpress.XtraEditors.LabelControl
End Class
