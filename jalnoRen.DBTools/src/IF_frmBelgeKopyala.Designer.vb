<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBelgeKopyala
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmBelgeKopyala))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BELGEIND = New DevExpress.XtraEditors.LabelControl()
        Me.CARIIND = New DevExpress.XtraEditors.LabelControl()
        Me.txtOlusturulacakBelgeTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtOlusturulacakBelgeCari = New DevExpress.XtraEditors.ButtonEdit()
        Me.lblOlusturulacakBelgeCari = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BELGETIPI = New System.Windows.Forms.Label()
        Me.YENICARIIND = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtOlusturulacakBelgeTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOlusturulacakBelgeCari.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.btnIPTAL)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 179)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(433, 49)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(332, 11)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(97, 33)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "&Tamam"
        '
        'btnIPTAL
        '
        Me.btnIPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIPTAL.ImageOptions.Image = CType(resources.GetObject("btnIPTAL.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIPTAL.Location = New System.Drawing.Point(4, 11)
        Me.btnIPTAL.Name = "btnIPTAL"
        Me.btnIPTAL.Size = New System.Drawing.Size(97, 33)
        Me.btnIPTAL.TabIndex = 1
        Me.btnIPTAL.Text = "İptal"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.YENICARIIND)
        Me.GroupControl1.Controls.Add(Me.BELGEIND)
        Me.GroupControl1.Controls.Add(Me.CARIIND)
        Me.GroupControl1.Controls.Add(Me.txtOlusturulacakBelgeTipi)
        Me.GroupControl1.Controls.Add(Me.txtOlusturulacakBelgeCari)
        Me.GroupControl1.Controls.Add(Me.lblOlusturulacakBelgeCari)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.BELGETIPI)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(433, 169)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Parametreler"
        '
        'BELGEIND
        '
        Me.BELGEIND.Location = New System.Drawing.Point(33, 142)
        Me.BELGEIND.Name = "BELGEIND"
        Me.BELGEIND.Size = New System.Drawing.Size(6, 13)
        Me.BELGEIND.TabIndex = 17
        Me.BELGEIND.Text = "0"
        Me.BELGEIND.Visible = False
        '
        'CARIIND
        '
        Me.CARIIND.Location = New System.Drawing.Point(6, 141)
        Me.CARIIND.Name = "CARIIND"
        Me.CARIIND.Size = New System.Drawing.Size(6, 13)
        Me.CARIIND.TabIndex = 15
        Me.CARIIND.Text = "0"
        Me.CARIIND.Visible = False
        '
        'txtOlusturulacakBelgeTipi
        '
        Me.txtOlusturulacakBelgeTipi.Location = New System.Drawing.Point(146, 79)
        Me.txtOlusturulacakBelgeTipi.Name = "txtOlusturulacakBelgeTipi"
        Me.txtOlusturulacakBelgeTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOlusturulacakBelgeTipi.Properties.Items.AddRange(New Object() {"Alınan Sipariş", "Alınan Teklif", "Alış Faturası", "Alış Faturası (İade)", "Alış İrsaliyesi", "Alış İrsaliyesi (İade)", "Satış Faturası", "Satış Faturası (İade)", "Satış İrsaliyesi", "Satış İrsaliyesi (İade)", "Verilen Sipariş", "Verilen Teklif"})
        Me.txtOlusturulacakBelgeTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtOlusturulacakBelgeTipi.Size = New System.Drawing.Size(266, 20)
        Me.txtOlusturulacakBelgeTipi.TabIndex = 13
        '
        'txtOlusturulacakBelgeCari
        '
        Me.txtOlusturulacakBelgeCari.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOlusturulacakBelgeCari.Location = New System.Drawing.Point(146, 113)
        Me.txtOlusturulacakBelgeCari.Name = "txtOlusturulacakBelgeCari"
        Me.txtOlusturulacakBelgeCari.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtOlusturulacakBelgeCari.Properties.ReadOnly = True
        Me.txtOlusturulacakBelgeCari.Size = New System.Drawing.Size(266, 20)
        Me.txtOlusturulacakBelgeCari.TabIndex = 12
        '
        'lblOlusturulacakBelgeCari
        '
        Me.lblOlusturulacakBelgeCari.Location = New System.Drawing.Point(17, 116)
        Me.lblOlusturulacakBelgeCari.Name = "lblOlusturulacakBelgeCari"
        Me.lblOlusturulacakBelgeCari.Size = New System.Drawing.Size(123, 13)
        Me.lblOlusturulacakBelgeCari.TabIndex = 11
        Me.lblOlusturulacakBelgeCari.Text = "Oluşturulacak Belge Cari :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(20, 82)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Oluşturulacak Belge Tipi :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(17, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Belge Tipi :"
        '
        'BELGETIPI
        '
        Me.BELGETIPI.AutoSize = True
        Me.BELGETIPI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BELGETIPI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BELGETIPI.Location = New System.Drawing.Point(90, 34)
        Me.BELGETIPI.Name = "BELGETIPI"
        Me.BELGETIPI.Size = New System.Drawing.Size(64, 13)
        Me.BELGETIPI.TabIndex = 8
        Me.BELGETIPI.Text = "BELGETIPI"
        '
        'YENICARIIND
        '
        Me.YENICARIIND.Location = New System.Drawing.Point(59, 142)
        Me.YENICARIIND.Name = "YENICARIIND"
        Me.YENICARIIND.Size = New System.Drawing.Size(6, 13)
        Me.YENICARIIND.TabIndex = 18
        Me.YENICARIIND.Text = "0"
        Me.YENICARIIND.Visible = False
        '
        'IF_frmBelgeKopyala
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIPTAL
        Me.ClientSize = New System.Drawing.Size(457, 238)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmBelgeKopyala"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belge Kopyala"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtOlusturulacakBelgeTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOlusturulacakBelgeCari.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnIPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BELGETIPI As System.Windows.Forms.Label
    Friend WithEvents lblOlusturulacakBelgeCari As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOlusturulacakBelgeTipi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtOlusturulacakBelgeCari As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CARIIND As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BELGEIND As DevExpress.XtraEditors.LabelControl
    Friend WithEvents YENICARIIND As DevExpress.XtraEditors.LabelControl
End Class
