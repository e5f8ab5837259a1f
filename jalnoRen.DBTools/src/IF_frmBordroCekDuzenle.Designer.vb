<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBordroCekDuzenle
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.NERDENGELDI = New DevExpress.XtraEditors.LabelControl()
        Me.IND = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekBankaAdi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekSubeAdi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekHesapNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekKesideEden = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekKesideYeri = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekVade = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekTutar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCekNot = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(312, 239)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(89, 37)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Tamam"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 239)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(89, 37)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "İptal"
        '
        'NERDENGELDI
        '
        Me.NERDENGELDI.Location = New System.Drawing.Point(174, 263)
        Me.NERDENGELDI.Name = "NERDENGELDI"
        Me.NERDENGELDI.Size = New System.Drawing.Size(6, 13)
        Me.NERDENGELDI.TabIndex = 2
        Me.NERDENGELDI.Text = "NERDENGELDI"
        Me.NERDENGELDI.Visible = False
        '
        'IND
        '
        Me.IND.Location = New System.Drawing.Point(146, 263)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(6, 13)
        Me.IND.TabIndex = 3
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 51)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "* Banka Adı :"
        '
        'txtCekBankaAdi
        '
        Me.txtCekBankaAdi.Location = New System.Drawing.Point(95, 48)
        Me.txtCekBankaAdi.Name = "txtCekBankaAdi"
        Me.txtCekBankaAdi.Size = New System.Drawing.Size(306, 20)
        Me.txtCekBankaAdi.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 77)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Şube Adı :"
        '
        'txtCekSubeAdi
        '
        Me.txtCekSubeAdi.Location = New System.Drawing.Point(95, 74)
        Me.txtCekSubeAdi.Name = "txtCekSubeAdi"
        Me.txtCekSubeAdi.Size = New System.Drawing.Size(109, 20)
        Me.txtCekSubeAdi.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(231, 77)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Hesap No :"
        '
        'txtCekHesapNo
        '
        Me.txtCekHesapNo.Location = New System.Drawing.Point(293, 74)
        Me.txtCekHesapNo.Name = "txtCekHesapNo"
        Me.txtCekHesapNo.Size = New System.Drawing.Size(108, 20)
        Me.txtCekHesapNo.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 103)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "* Çek No :"
        '
        'txtCekNo
        '
        Me.txtCekNo.Location = New System.Drawing.Point(95, 100)
        Me.txtCekNo.Name = "txtCekNo"
        Me.txtCekNo.Size = New System.Drawing.Size(306, 20)
        Me.txtCekNo.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(12, 129)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "* Keşide Eden :"
        '
        'txtCekKesideEden
        '
        Me.txtCekKesideEden.Location = New System.Drawing.Point(95, 126)
        Me.txtCekKesideEden.Name = "txtCekKesideEden"
        Me.txtCekKesideEden.Size = New System.Drawing.Size(306, 20)
        Me.txtCekKesideEden.TabIndex = 13
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(12, 155)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl6.TabIndex = 14
        Me.LabelControl6.Text = "Keşide Yeri :"
        '
        'txtCekKesideYeri
        '
        Me.txtCekKesideYeri.Location = New System.Drawing.Point(95, 152)
        Me.txtCekKesideYeri.Name = "txtCekKesideYeri"
        Me.txtCekKesideYeri.Size = New System.Drawing.Size(306, 20)
        Me.txtCekKesideYeri.TabIndex = 15
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 183)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl7.TabIndex = 16
        Me.LabelControl7.Text = "* Vade :"
        '
        'txtCekVade
        '
        Me.txtCekVade.Location = New System.Drawing.Point(95, 180)
        Me.txtCekVade.Name = "txtCekVade"
        Me.txtCekVade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCekVade.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCekVade.Size = New System.Drawing.Size(109, 20)
        Me.txtCekVade.TabIndex = 17
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(245, 183)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl8.TabIndex = 18
        Me.LabelControl8.Text = "* Tutar :"
        '
        'txtCekTutar
        '
        Me.txtCekTutar.EditValue = "0"
        Me.txtCekTutar.Location = New System.Drawing.Point(293, 178)
        Me.txtCekTutar.Name = "txtCekTutar"
        Me.txtCekTutar.Properties.Mask.EditMask = "n2"
        Me.txtCekTutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCekTutar.Size = New System.Drawing.Size(108, 22)
        Me.txtCekTutar.TabIndex = 19
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(12, 209)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "Not :"
        '
        'txtCekNot
        '
        Me.txtCekNot.Location = New System.Drawing.Point(95, 206)
        Me.txtCekNot.Name = "txtCekNot"
        Me.txtCekNot.Size = New System.Drawing.Size(306, 20)
        Me.txtCekNot.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(389, 25)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Çek"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IF_frmBordroCekDuzenle
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(413, 288)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.NERDENGELDI)
        Me.Controls.Add(Me.IND)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtCekBankaAdi)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtCekSubeAdi)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtCekHesapNo)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCekNo)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtCekKesideEden)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtCekKesideYeri)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtCekVade)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtCekTutar)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtCekNot)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "IF_frmBordroCekDuzenle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Çek Düzenle"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents NERDENGELDI As DevExpress.XtraEditors.LabelControl
    Public WithEvents IND As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekBankaAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekSubeAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekHesapNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekKesideEden As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekKesideYeri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekVade As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekTutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCekNot As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
