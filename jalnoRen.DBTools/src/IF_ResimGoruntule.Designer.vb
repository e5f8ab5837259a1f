<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_ResimGoruntule
    Inherits DevExpress.XtraEditors.XtraForm

    'Form dökümantasyon tarafından dispose kullanılarak silinsin Clean up any resources being used.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Designer için gerekli
    Private components As System.ComponentModel.IContainer

    ' NOT: Aşağıda belirtilen prosedür Windows Form Tasarımcısı için gerekli
    ' Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    ' Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_ResimGoruntule))
        Me.RESIMKAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RESIM = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ResimFarklıKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        CType(Me.RESIM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RESIMKAYDET
        '
        Me.RESIMKAYDET.Location = New System.Drawing.Point(0, 0)
        Me.RESIMKAYDET.Name = "RESIMKAYDET"
        Me.RESIMKAYDET.Size = New System.Drawing.Size(75, 23)
        Me.RESIMKAYDET.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RESIM)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(555, 473)
        Me.Panel1.TabIndex = 2
        '
        'RESIM
        '
        Me.RESIM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RESIM.Location = New System.Drawing.Point(0, 0)
        Me.RESIM.Name = "RESIM"
        Me.RESIM.Size = New System.Drawing.Size(555, 473)
        Me.RESIM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.RESIM.TabIndex = 1
        Me.RESIM.TabStop = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Jpeg |*.jpg"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 451)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(555, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResimFarklıKaydetToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 20)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        '
        'ResimFarklıKaydetToolStripMenuItem
        '
        Me.ResimFarklıKaydetToolStripMenuItem.Name = "ResimFarklıKaydetToolStripMenuItem"
        Me.ResimFarklıKaydetToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ResimFarklıKaydetToolStripMenuItem.Text = "Resim Farklı Kaydet"
        '
        'IF_ResimGoruntule
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 473)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "IF_ResimGoruntule"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resim Görüntüleyici"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.RESIM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RESIMKAYDET As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ResimFarklıKaydetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents RESIM As System.Windows.Forms.PictureBox
End Class
