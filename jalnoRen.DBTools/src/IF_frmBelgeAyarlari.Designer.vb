<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBelgeAyarlari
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
        Me.BELGETIPI = New DevExpress.XtraEditors.LabelControl()
        Me.lblSeri = New DevExpress.XtraEditors.LabelControl()
        Me.txtSeri = New DevExpress.XtraEditors.TextEdit()
        Me.lblParaBirimi = New DevExpress.XtraEditors.LabelControl()
        Me.txtParaBirimi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSube = New DevExpress.XtraEditors.LabelControl()
        Me.txtSube = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblKasa = New DevExpress.XtraEditors.LabelControl()
        Me.txtKasa = New DevExpress.XtraEditors.TextEdit()
        Me.lblIslemTipi = New DevExpress.XtraEditors.LabelControl()
        Me.txtIslemTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDizayn = New DevExpress.XtraEditors.LabelControl()
        Me.txtDizayn = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnKAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.txtSeri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParaBirimi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSube.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDizayn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BELGETIPI
        '
        Me.BELGETIPI.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BELGETIPI.Appearance.Options.UseFont = True
        Me.BELGETIPI.Location = New System.Drawing.Point(12, 12)
        Me.BELGETIPI.Name = "BELGETIPI"
        Me.BELGETIPI.Size = New System.Drawing.Size(0, 13)
        Me.BELGETIPI.TabIndex = 20
        '
        'lblSeri
        '
        Me.lblSeri.Location = New System.Drawing.Point(12, 43)
        Me.lblSeri.Name = "lblSeri"
        Me.lblSeri.Size = New System.Drawing.Size(110, 13)
        Me.lblSeri.TabIndex = 10
        Me.lblSeri.Text = "Belge Serisi :"
        '
        'txtSeri
        '
        Me.txtSeri.Location = New System.Drawing.Point(128, 40)
        Me.txtSeri.Name = "txtSeri"
        Me.txtSeri.Size = New System.Drawing.Size(230, 20)
        Me.txtSeri.TabIndex = 0
        '
        'lblParaBirimi
        '
        Me.lblParaBirimi.Location = New System.Drawing.Point(12, 69)
        Me.lblParaBirimi.Name = "lblParaBirimi"
        Me.lblParaBirimi.Size = New System.Drawing.Size(110, 13)
        Me.lblParaBirimi.TabIndex = 11
        Me.lblParaBirimi.Text = "Para Birimi :"
        '
        'txtParaBirimi
        '
        Me.txtParaBirimi.Location = New System.Drawing.Point(128, 66)
        Me.txtParaBirimi.Name = "txtParaBirimi"
        Me.txtParaBirimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtParaBirimi.Size = New System.Drawing.Size(230, 20)
        Me.txtParaBirimi.TabIndex = 1
        '
        'lblSube
        '
        Me.lblSube.Location = New System.Drawing.Point(12, 95)
        Me.lblSube.Name = "lblSube"
        Me.lblSube.Size = New System.Drawing.Size(110, 13)
        Me.lblSube.TabIndex = 12
        Me.lblSube.Text = "Şube :"
        '
        'txtSube
        '
        Me.txtSube.Location = New System.Drawing.Point(128, 92)
        Me.txtSube.Name = "txtSube"
        Me.txtSube.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSube.Size = New System.Drawing.Size(230, 20)
        Me.txtSube.TabIndex = 2
        '
        'lblKasa
        '
        Me.lblKasa.Location = New System.Drawing.Point(12, 121)
        Me.lblKasa.Name = "lblKasa"
        Me.lblKasa.Size = New System.Drawing.Size(110, 13)
        Me.lblKasa.TabIndex = 13
        Me.lblKasa.Text = "Kasa :"
        '
        'txtKasa
        '
        Me.txtKasa.Location = New System.Drawing.Point(128, 118)
        Me.txtKasa.Name = "txtKasa"
        Me.txtKasa.Size = New System.Drawing.Size(230, 20)
        Me.txtKasa.TabIndex = 3
        '
        'lblIslemTipi
        '
        Me.lblIslemTipi.Location = New System.Drawing.Point(12, 147)
        Me.lblIslemTipi.Name = "lblIslemTipi"
        Me.lblIslemTipi.Size = New System.Drawing.Size(110, 13)
        Me.lblIslemTipi.TabIndex = 14
        Me.lblIslemTipi.Text = "İşlem Tipi :"
        '
        'txtIslemTipi
        '
        Me.txtIslemTipi.Location = New System.Drawing.Point(128, 144)
        Me.txtIslemTipi.Name = "txtIslemTipi"
        Me.txtIslemTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIslemTipi.Properties.Items.AddRange(New Object() {"Toptan", "Perakende"})
        Me.txtIslemTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtIslemTipi.Size = New System.Drawing.Size(230, 20)
        Me.txtIslemTipi.TabIndex = 4
        '
        'lblDizayn
        '
        Me.lblDizayn.Location = New System.Drawing.Point(12, 173)
        Me.lblDizayn.Name = "lblDizayn"
        Me.lblDizayn.Size = New System.Drawing.Size(110, 13)
        Me.lblDizayn.TabIndex = 15
        Me.lblDizayn.Text = "Dizayn Klasörü :"
        '
        'txtDizayn
        '
        Me.txtDizayn.Location = New System.Drawing.Point(128, 170)
        Me.txtDizayn.Name = "txtDizayn"
        Me.txtDizayn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDizayn.Size = New System.Drawing.Size(230, 20)
        Me.txtDizayn.TabIndex = 5
        '
        'btnKAYDET
        '
        Me.btnKAYDET.Location = New System.Drawing.Point(269, 204)
        Me.btnKAYDET.Name = "btnKAYDET"
        Me.btnKAYDET.Size = New System.Drawing.Size(89, 32)
        Me.btnKAYDET.TabIndex = 6
        Me.btnKAYDET.Text = "Kaydet"
        '
        'btnIPTAL
        '
        Me.btnIPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIPTAL.Location = New System.Drawing.Point(174, 204)
        Me.btnIPTAL.Name = "btnIPTAL"
        Me.btnIPTAL.Size = New System.Drawing.Size(89, 32)
        Me.btnIPTAL.TabIndex = 7
        Me.btnIPTAL.Text = "İptal"
        '
        'IF_frmBelgeAyarlari
        '
        Me.AcceptButton = Me.btnKAYDET
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIPTAL
        Me.ClientSize = New System.Drawing.Size(372, 248)
        Me.Controls.Add(Me.BELGETIPI)
        Me.Controls.Add(Me.lblSeri)
        Me.Controls.Add(Me.txtSeri)
        Me.Controls.Add(Me.lblParaBirimi)
        Me.Controls.Add(Me.txtParaBirimi)
        Me.Controls.Add(Me.lblSube)
        Me.Controls.Add(Me.txtSube)
        Me.Controls.Add(Me.lblKasa)
        Me.Controls.Add(Me.txtKasa)
        Me.Controls.Add(Me.lblIslemTipi)
        Me.Controls.Add(Me.txtIslemTipi)
        Me.Controls.Add(Me.lblDizayn)
        Me.Controls.Add(Me.txtDizayn)
        Me.Controls.Add(Me.btnKAYDET)
        Me.Controls.Add(Me.btnIPTAL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmBelgeAyarlari"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belge Ayarları"
        CType(Me.txtSeri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParaBirimi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSube.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDizayn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BELGETIPI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSeri As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSeri As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblParaBirimi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtParaBirimi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSube As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSube As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblKasa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKasa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIslemTipi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIslemTipi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDizayn As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDizayn As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnKAYDET As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
