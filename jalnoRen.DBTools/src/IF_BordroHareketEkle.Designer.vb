<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_BordroHareketEkle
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIslemTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVade = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTutar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAciklama = New DevExpress.XtraEditors.TextEdit()
        Me.grpCek = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekBankaAdi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekSubeAdi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekHesapNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekKesideEden = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekKesideYeri = New DevExpress.XtraEditors.TextEdit()
        Me.grpSenet = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetKesideEden = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetVergiDairesi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetVergiNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetSehir = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetAdres1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetAdres2 = New DevExpress.XtraEditors.TextEdit()
        Me.grpKrediKarti = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKBankaAdi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKKartAdi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKKartNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKBelgeNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSKTAY = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSKTYIL = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKKTaksit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.NERDENGELDI = New DevExpress.XtraEditors.LabelControl()
        Me.CARIIND = New DevExpress.XtraEditors.LabelControl()
        Me.BORDROIND = New DevExpress.XtraEditors.LabelControl()
        Me.BELGETARIHI = New DevExpress.XtraEditors.LabelControl()
        Me.grpCek.SuspendLayout()
        Me.grpSenet.SuspendLayout()
        Me.grpKrediKarti.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "* İşlem Tipi :"
        '
        'txtIslemTipi
        '
        Me.txtIslemTipi.EditValue = "Nakit"
        Me.txtIslemTipi.Location = New System.Drawing.Point(95, 12)
        Me.txtIslemTipi.Name = "txtIslemTipi"
        Me.txtIslemTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIslemTipi.Properties.Items.AddRange(New Object() {"Nakit", "Çek", "Senet", "Kredi Kartı", "EFT/Havale"})
        Me.txtIslemTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtIslemTipi.Size = New System.Drawing.Size(306, 20)
        Me.txtIslemTipi.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "* Vade / Tarih :"
        '
        'txtVade
        '
        Me.txtVade.Location = New System.Drawing.Point(95, 38)
        Me.txtVade.Name = "txtVade"
        Me.txtVade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVade.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVade.Size = New System.Drawing.Size(109, 20)
        Me.txtVade.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(245, 41)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "* Tutar :"
        '
        'txtTutar
        '
        Me.txtTutar.EditValue = "0"
        Me.txtTutar.Location = New System.Drawing.Point(293, 36)
        Me.txtTutar.Name = "txtTutar"
        Me.txtTutar.Properties.Mask.EditMask = "n2"
        Me.txtTutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtTutar.Size = New System.Drawing.Size(108, 22)
        Me.txtTutar.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 69)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Açıklama / Not :"
        '
        'txtAciklama
        '
        Me.txtAciklama.Location = New System.Drawing.Point(95, 66)
        Me.txtAciklama.Name = "txtAciklama"
        Me.txtAciklama.Size = New System.Drawing.Size(306, 20)
        Me.txtAciklama.TabIndex = 7
        '
        'grpCek
        '
        Me.grpCek.Controls.Add(Me.LabelControl5)
        Me.grpCek.Controls.Add(Me.txtCekBankaAdi)
        Me.grpCek.Controls.Add(Me.LabelControl6)
        Me.grpCek.Controls.Add(Me.txtCekSubeAdi)
        Me.grpCek.Controls.Add(Me.LabelControl7)
        Me.grpCek.Controls.Add(Me.txtCekHesapNo)
        Me.grpCek.Controls.Add(Me.LabelControl8)
        Me.grpCek.Controls.Add(Me.txtCekNo)
        Me.grpCek.Controls.Add(Me.LabelControl9)
        Me.grpCek.Controls.Add(Me.txtCekKesideEden)
        Me.grpCek.Controls.Add(Me.LabelControl10)
        Me.grpCek.Controls.Add(Me.txtCekKesideYeri)
        Me.grpCek.Location = New System.Drawing.Point(12, 94)
        Me.grpCek.Name = "grpCek"
        Me.grpCek.Size = New System.Drawing.Size(389, 186)
        Me.grpCek.TabIndex = 8
        Me.grpCek.Text = "Çek"
        Me.grpCek.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(8, 31)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "* Banka Adı :"
        '
        'txtCekBankaAdi
        '
        Me.txtCekBankaAdi.Location = New System.Drawing.Point(83, 28)
        Me.txtCekBankaAdi.Name = "txtCekBankaAdi"
        Me.txtCekBankaAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCekBankaAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.txtCekBankaAdi.Size = New System.Drawing.Size(296, 20)
        Me.txtCekBankaAdi.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(8, 57)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "Şube Adı :"
        '
        'txtCekSubeAdi
        '
        Me.txtCekSubeAdi.Location = New System.Drawing.Point(83, 54)
        Me.txtCekSubeAdi.Name = "txtCekSubeAdi"
        Me.txtCekSubeAdi.Size = New System.Drawing.Size(296, 20)
        Me.txtCekSubeAdi.TabIndex = 12
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(8, 83)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Hesap No :"
        '
        'txtCekHesapNo
        '
        Me.txtCekHesapNo.Location = New System.Drawing.Point(83, 80)
        Me.txtCekHesapNo.Name = "txtCekHesapNo"
        Me.txtCekHesapNo.Size = New System.Drawing.Size(296, 20)
        Me.txtCekHesapNo.TabIndex = 14
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(8, 109)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "* Çek No :"
        '
        'txtCekNo
        '
        Me.txtCekNo.Location = New System.Drawing.Point(83, 106)
        Me.txtCekNo.Name = "txtCekNo"
        Me.txtCekNo.Size = New System.Drawing.Size(296, 20)
        Me.txtCekNo.TabIndex = 16
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(8, 135)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "* Keşide Eden :"
        '
        'txtCekKesideEden
        '
        Me.txtCekKesideEden.Location = New System.Drawing.Point(83, 132)
        Me.txtCekKesideEden.Name = "txtCekKesideEden"
        Me.txtCekKesideEden.Size = New System.Drawing.Size(296, 20)
        Me.txtCekKesideEden.TabIndex = 18
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(8, 161)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Keşide Yeri :"
        '
        'txtCekKesideYeri
        '
        Me.txtCekKesideYeri.Location = New System.Drawing.Point(83, 158)
        Me.txtCekKesideYeri.Name = "txtCekKesideYeri"
        Me.txtCekKesideYeri.Size = New System.Drawing.Size(296, 20)
        Me.txtCekKesideYeri.TabIndex = 20
        '
        'grpSenet
        '
        Me.grpSenet.Controls.Add(Me.LabelControl11)
        Me.grpSenet.Controls.Add(Me.txtSenetKesideEden)
        Me.grpSenet.Controls.Add(Me.LabelControl12)
        Me.grpSenet.Controls.Add(Me.txtSenetVergiDairesi)
        Me.grpSenet.Controls.Add(Me.LabelControl13)
        Me.grpSenet.Controls.Add(Me.txtSenetVergiNo)
        Me.grpSenet.Controls.Add(Me.LabelControl14)
        Me.grpSenet.Controls.Add(Me.txtSenetSehir)
        Me.grpSenet.Controls.Add(Me.LabelControl15)
        Me.grpSenet.Controls.Add(Me.txtSenetAdres1)
        Me.grpSenet.Controls.Add(Me.LabelControl16)
        Me.grpSenet.Controls.Add(Me.txtSenetAdres2)
        Me.grpSenet.Location = New System.Drawing.Point(12, 94)
        Me.grpSenet.Name = "grpSenet"
        Me.grpSenet.Size = New System.Drawing.Size(389, 186)
        Me.grpSenet.TabIndex = 21
        Me.grpSenet.Text = "Senet"
        Me.grpSenet.Visible = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(8, 31)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "* Keşide Eden :"
        '
        'txtSenetKesideEden
        '
        Me.txtSenetKesideEden.Location = New System.Drawing.Point(83, 28)
        Me.txtSenetKesideEden.Name = "txtSenetKesideEden"
        Me.txtSenetKesideEden.Size = New System.Drawing.Size(296, 20)
        Me.txtSenetKesideEden.TabIndex = 23
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(8, 57)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "* Vergi Dairesi :"
        '
        'txtSenetVergiDairesi
        '
        Me.txtSenetVergiDairesi.Location = New System.Drawing.Point(83, 54)
        Me.txtSenetVergiDairesi.Name = "txtSenetVergiDairesi"
        Me.txtSenetVergiDairesi.Size = New System.Drawing.Size(296, 20)
        Me.txtSenetVergiDairesi.TabIndex = 25
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(8, 83)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl13.TabIndex = 26
        Me.LabelControl13.Text = "* Vergi No :"
        '
        'txtSenetVergiNo
        '
        Me.txtSenetVergiNo.Location = New System.Drawing.Point(83, 80)
        Me.txtSenetVergiNo.Name = "txtSenetVergiNo"
        Me.txtSenetVergiNo.Properties.MaxLength = 11
        Me.txtSenetVergiNo.Size = New System.Drawing.Size(296, 20)
        Me.txtSenetVergiNo.TabIndex = 27
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(8, 109)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl14.TabIndex = 28
        Me.LabelControl14.Text = "* Şehir :"
        '
        'txtSenetSehir
        '
        Me.txtSenetSehir.Location = New System.Drawing.Point(83, 106)
        Me.txtSenetSehir.Name = "txtSenetSehir"
        Me.txtSenetSehir.Size = New System.Drawing.Size(296, 20)
        Me.txtSenetSehir.TabIndex = 29
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(8, 135)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl15.TabIndex = 30
        Me.LabelControl15.Text = "Adres 1 :"
        '
        'txtSenetAdres1
        '
        Me.txtSenetAdres1.Location = New System.Drawing.Point(83, 132)
        Me.txtSenetAdres1.Name = "txtSenetAdres1"
        Me.txtSenetAdres1.Size = New System.Drawing.Size(296, 20)
        Me.txtSenetAdres1.TabIndex = 31
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(8, 161)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl16.TabIndex = 32
        Me.LabelControl16.Text = "Adres 2 :"
        '
        'txtSenetAdres2
        '
        Me.txtSenetAdres2.Location = New System.Drawing.Point(83, 158)
        Me.txtSenetAdres2.Name = "txtSenetAdres2"
        Me.txtSenetAdres2.Size = New System.Drawing.Size(296, 20)
        Me.txtSenetAdres2.TabIndex = 33
        '
        'grpKrediKarti
        '
        Me.grpKrediKarti.Controls.Add(Me.LabelControl17)
        Me.grpKrediKarti.Controls.Add(Me.txtKKBankaAdi)
        Me.grpKrediKarti.Controls.Add(Me.LabelControl18)
        Me.grpKrediKarti.Controls.Add(Me.txtKKKartAdi)
        Me.grpKrediKarti.Controls.Add(Me.LabelControl19)
        Me.grpKrediKarti.Controls.Add(Me.txtKKKartNo)
        Me.grpKrediKarti.Controls.Add(Me.LabelControl20)
        Me.grpKrediKarti.Controls.Add(Me.txtKKBelgeNo)
        Me.grpKrediKarti.Controls.Add(Me.LabelControl21)
        Me.grpKrediKarti.Controls.Add(Me.txtSKTAY)
        Me.grpKrediKarti.Controls.Add(Me.txtSKTYIL)
        Me.grpKrediKarti.Controls.Add(Me.LabelControl22)
        Me.grpKrediKarti.Controls.Add(Me.txtKKTaksit)
        Me.grpKrediKarti.Location = New System.Drawing.Point(12, 94)
        Me.grpKrediKarti.Name = "grpKrediKarti"
        Me.grpKrediKarti.Size = New System.Drawing.Size(389, 186)
        Me.grpKrediKarti.TabIndex = 34
        Me.grpKrediKarti.Text = "Kredi Kartı"
        Me.grpKrediKarti.Visible = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(8, 31)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl17.TabIndex = 35
        Me.LabelControl17.Text = "* Banka Adı :"
        '
        'txtKKBankaAdi
        '
        Me.txtKKBankaAdi.Location = New System.Drawing.Point(83, 28)
        Me.txtKKBankaAdi.Name = "txtKKBankaAdi"
        Me.txtKKBankaAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKBankaAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtKKBankaAdi.Size = New System.Drawing.Size(296, 20)
        Me.txtKKBankaAdi.TabIndex = 36
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(8, 57)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl18.TabIndex = 37
        Me.LabelControl18.Text = "* Kart Adı :"
        '
        'txtKKKartAdi
        '
        Me.txtKKKartAdi.Location = New System.Drawing.Point(83, 54)
        Me.txtKKKartAdi.Name = "txtKKKartAdi"
        Me.txtKKKartAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKKartAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.txtKKKartAdi.Size = New System.Drawing.Size(296, 20)
        Me.txtKKKartAdi.TabIndex = 38
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(8, 83)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl19.TabIndex = 39
        Me.LabelControl19.Text = "Kart No :"
        '
        'txtKKKartNo
        '
        Me.txtKKKartNo.Location = New System.Drawing.Point(83, 80)
        Me.txtKKKartNo.Name = "txtKKKartNo"
        Me.txtKKKartNo.Size = New System.Drawing.Size(296, 20)
        Me.txtKKKartNo.TabIndex = 40
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(8, 109)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl20.TabIndex = 41
        Me.LabelControl20.Text = "Onay Kodu :"
        '
        'txtKKBelgeNo
        '
        Me.txtKKBelgeNo.Location = New System.Drawing.Point(83, 106)
        Me.txtKKBelgeNo.Name = "txtKKBelgeNo"
        Me.txtKKBelgeNo.Size = New System.Drawing.Size(296, 20)
        Me.txtKKBelgeNo.TabIndex = 42
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(8, 135)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl21.TabIndex = 43
        Me.LabelControl21.Text = "S.K.T. :"
        '
        'txtSKTAY
        '
        Me.txtSKTAY.EditValue = "01"
        Me.txtSKTAY.Location = New System.Drawing.Point(83, 132)
        Me.txtSKTAY.Name = "txtSKTAY"
        Me.txtSKTAY.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSKTAY.Properties.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.txtSKTAY.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSKTAY.Size = New System.Drawing.Size(46, 20)
        Me.txtSKTAY.TabIndex = 44
        '
        'txtSKTYIL
        '
        Me.txtSKTYIL.EditValue = "2018"
        Me.txtSKTYIL.Location = New System.Drawing.Point(135, 132)
        Me.txtSKTYIL.Name = "txtSKTYIL"
        Me.txtSKTYIL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSKTYIL.Properties.Items.AddRange(New Object() {"2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050"})
        Me.txtSKTYIL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSKTYIL.Size = New System.Drawing.Size(61, 20)
        Me.txtSKTYIL.TabIndex = 45
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(8, 161)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl22.TabIndex = 46
        Me.LabelControl22.Text = "* Taksit :"
        '
        'txtKKTaksit
        '
        Me.txtKKTaksit.EditValue = "Tek Çekim"
        Me.txtKKTaksit.Location = New System.Drawing.Point(83, 158)
        Me.txtKKTaksit.Name = "txtKKTaksit"
        Me.txtKKTaksit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKKTaksit.Properties.Items.AddRange(New Object() {"Tek Çekim", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.txtKKTaksit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtKKTaksit.Size = New System.Drawing.Size(123, 20)
        Me.txtKKTaksit.TabIndex = 47
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(312, 288)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(89, 37)
        Me.SimpleButton1.TabIndex = 48
        Me.SimpleButton1.Text = "Tamam"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 288)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(89, 37)
        Me.SimpleButton2.TabIndex = 49
        Me.SimpleButton2.Text = "İptal"
        '
        'NERDENGELDI
        '
        Me.NERDENGELDI.Location = New System.Drawing.Point(110, 300)
        Me.NERDENGELDI.Name = "NERDENGELDI"
        Me.NERDENGELDI.Size = New System.Drawing.Size(6, 13)
        Me.NERDENGELDI.TabIndex = 50
        Me.NERDENGELDI.Text = "NERDENGELDI"
        Me.NERDENGELDI.Visible = False
        '
        'CARIIND
        '
        Me.CARIIND.Location = New System.Drawing.Point(150, 300)
        Me.CARIIND.Name = "CARIIND"
        Me.CARIIND.Size = New System.Drawing.Size(6, 13)
        Me.CARIIND.TabIndex = 51
        Me.CARIIND.Text = "0"
        Me.CARIIND.Visible = False
        '
        'BORDROIND
        '
        Me.BORDROIND.Location = New System.Drawing.Point(190, 300)
        Me.BORDROIND.Name = "BORDROIND"
        Me.BORDROIND.Size = New System.Drawing.Size(6, 13)
        Me.BORDROIND.TabIndex = 52
        Me.BORDROIND.Text = "0"
        Me.BORDROIND.Visible = False
        '
        'BELGETARIHI
        '
        Me.BELGETARIHI.Location = New System.Drawing.Point(230, 300)
        Me.BELGETARIHI.Name = "BELGETARIHI"
        Me.BELGETARIHI.Size = New System.Drawing.Size(6, 13)
        Me.BELGETARIHI.TabIndex = 53
        Me.BELGETARIHI.Text = "BELGETARIHI"
        Me.BELGETARIHI.Visible = False
        '
        'IF_BordroHareketEkle
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(413, 337)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtIslemTipi)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtVade)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtTutar)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtAciklama)
        Me.Controls.Add(Me.grpCek)
        Me.Controls.Add(Me.grpSenet)
        Me.Controls.Add(Me.grpKrediKarti)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.NERDENGELDI)
        Me.Controls.Add(Me.CARIIND)
        Me.Controls.Add(Me.BORDROIND)
        Me.Controls.Add(Me.BELGETARIHI)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "IF_BordroHareketEkle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bordro Hareket Ekle"
        Me.TopMost = True
        Me.grpCek.ResumeLayout(False)
        Me.grpSenet.ResumeLayout(False)
        Me.grpKrediKarti.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIslemTipi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVade As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAciklama As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpCek As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekBankaAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekSubeAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekHesapNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekKesideEden As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekKesideYeri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpSenet As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetKesideEden As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetVergiDairesi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetVergiNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetSehir As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetAdres1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetAdres2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpKrediKarti As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKBankaAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKKartAdi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKKartNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKBelgeNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSKTAY As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtSKTYIL As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKKTaksit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents NERDENGELDI As DevExpress.XtraEditors.LabelControl
    Public WithEvents CARIIND As DevExpress.XtraEditors.LabelControl
    Public WithEvents BORDROIND As DevExpress.XtraEditors.LabelControl
    Public WithEvents BELGETARIHI As DevExpress.XtraEditors.LabelControl
End Class
