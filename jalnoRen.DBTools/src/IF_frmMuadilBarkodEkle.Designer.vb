<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmMuadilBarkodEkle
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmMuadilBarkodEkle))
        Dim EAN13Generator1 As DevExpress.XtraPrinting.BarCode.EAN13Generator = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BTN_IPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_KAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblBarkodHaneSayisi = New System.Windows.Forms.Label()
        Me.BarkodStatus = New System.Windows.Forms.PictureBox()
        Me.BarkodResim = New DevExpress.XtraEditors.BarCodeControl()
        Me.GroupControl50 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_BARKODSTD = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_BARKOD = New DevExpress.XtraEditors.TextEdit()
        Me.STOKYENIMI = New System.Windows.Forms.Label()
        Me.KAYDETBUTONUAKTIF = New System.Windows.Forms.Timer(Me.components)
        Me.STOKIND = New System.Windows.Forms.Label()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.BarkodStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl50.SuspendLayout()
        CType(Me.TXT_BARKODSTD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.TXT_BARKOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.BTN_IPTAL)
        Me.GroupControl1.Controls.Add(Me.BTN_KAYDET)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 88)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(505, 58)
        Me.GroupControl1.TabIndex = 43
        Me.GroupControl1.Text = "GroupControl1"
        '
        'BTN_IPTAL
        '
        Me.BTN_IPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_IPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTN_IPTAL.ImageOptions.Image = CType(resources.GetObject("BTN_IPTAL.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_IPTAL.Location = New System.Drawing.Point(5, 5)
        Me.BTN_IPTAL.Name = "BTN_IPTAL"
        Me.BTN_IPTAL.Size = New System.Drawing.Size(125, 48)
        Me.BTN_IPTAL.TabIndex = 44
        Me.BTN_IPTAL.Text = "İptal"
        '
        'BTN_KAYDET
        '
        Me.BTN_KAYDET.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_KAYDET.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BTN_KAYDET.Appearance.Options.UseFont = True
        Me.BTN_KAYDET.Enabled = False
        Me.BTN_KAYDET.ImageOptions.Image = CType(resources.GetObject("BTN_KAYDET.ImageOptions.Image"), System.Drawing.Image)
        Me.BTN_KAYDET.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.BTN_KAYDET.Location = New System.Drawing.Point(375, 5)
        Me.BTN_KAYDET.Name = "BTN_KAYDET"
        Me.BTN_KAYDET.Size = New System.Drawing.Size(125, 48)
        Me.BTN_KAYDET.TabIndex = 43
        Me.BTN_KAYDET.Text = "Kaydet"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.lblBarkodHaneSayisi)
        Me.GroupControl2.Controls.Add(Me.BarkodStatus)
        Me.GroupControl2.Controls.Add(Me.BarkodResim)
        Me.GroupControl2.Controls.Add(Me.GroupControl50)
        Me.GroupControl2.Controls.Add(Me.GroupControl51)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 9)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(505, 73)
        Me.GroupControl2.TabIndex = 44
        Me.GroupControl2.Text = "GroupControl2"
        '
        'lblBarkodHaneSayisi
        '
        Me.lblBarkodHaneSayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBarkodHaneSayisi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBarkodHaneSayisi.Location = New System.Drawing.Point(104, 38)
        Me.lblBarkodHaneSayisi.Name = "lblBarkodHaneSayisi"
        Me.lblBarkodHaneSayisi.Size = New System.Drawing.Size(23, 16)
        Me.lblBarkodHaneSayisi.TabIndex = 19
        Me.lblBarkodHaneSayisi.Text = "0"
        Me.lblBarkodHaneSayisi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BarkodStatus
        '
        Me.BarkodStatus.BackColor = System.Drawing.Color.White
        Me.BarkodStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BarkodStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BarkodStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BarkodStatus.Location = New System.Drawing.Point(445, 16)
        Me.BarkodStatus.Name = "BarkodStatus"
        Me.BarkodStatus.Size = New System.Drawing.Size(47, 40)
        Me.BarkodStatus.TabIndex = 18
        Me.BarkodStatus.TabStop = False
        '
        'BarkodResim
        '
        Me.BarkodResim.AutoModule = True
        Me.BarkodResim.BackColor = System.Drawing.Color.White
        Me.BarkodResim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BarkodResim.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BarkodResim.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BarkodResim.Location = New System.Drawing.Point(321, 16)
        Me.BarkodResim.Module = 1.0R
        Me.BarkodResim.Name = "BarkodResim"
        Me.BarkodResim.Padding = New System.Windows.Forms.Padding(10, 2, 10, 0)
        Me.BarkodResim.Size = New System.Drawing.Size(121, 40)
        Me.BarkodResim.Symbology = EAN13Generator1
        Me.BarkodResim.TabIndex = 17
        '
        'GroupControl50
        '
        Me.GroupControl50.Controls.Add(Me.TXT_BARKODSTD)
        Me.GroupControl50.Location = New System.Drawing.Point(12, 16)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(89, 40)
        Me.GroupControl50.TabIndex = 20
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
        Me.GroupControl51.Location = New System.Drawing.Point(130, 16)
        Me.GroupControl51.Name = "GroupControl51"
        Me.GroupControl51.Size = New System.Drawing.Size(185, 40)
        Me.GroupControl51.TabIndex = 21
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
        'STOKYENIMI
        '
        Me.STOKYENIMI.AutoSize = True
        Me.STOKYENIMI.Location = New System.Drawing.Point(495, 5)
        Me.STOKYENIMI.Name = "STOKYENIMI"
        Me.STOKYENIMI.Size = New System.Drawing.Size(13, 13)
        Me.STOKYENIMI.TabIndex = 45
        Me.STOKYENIMI.Text = "0"
        Me.STOKYENIMI.Visible = False
        '
        'KAYDETBUTONUAKTIF
        '
        Me.KAYDETBUTONUAKTIF.Enabled = True
        '
        'STOKIND
        '
        Me.STOKIND.AutoSize = True
        Me.STOKIND.Location = New System.Drawing.Point(476, 5)
        Me.STOKIND.Name = "STOKIND"
        Me.STOKIND.Size = New System.Drawing.Size(13, 13)
        Me.STOKIND.TabIndex = 46
        Me.STOKIND.Text = "0"
        Me.STOKIND.Visible = False
        '
        'IF_frmMuadilBarkodEkle
        '
        Me.AcceptButton = Me.BTN_KAYDET
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_IPTAL
        Me.ClientSize = New System.Drawing.Size(517, 152)
        Me.Controls.Add(Me.STOKIND)
        Me.Controls.Add(Me.STOKYENIMI)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmMuadilBarkodEkle"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Muadil Barkod Ekle"
        Me.TopMost = True
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.BarkodStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl50.ResumeLayout(False)
        CType(Me.TXT_BARKODSTD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.TXT_BARKOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BTN_IPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_KAYDET As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblBarkodHaneSayisi As Windows.Forms.Label
    Friend WithEvents BarkodStatus As Windows.Forms.PictureBox
    Friend WithEvents BarkodResim As DevExpress.XtraEditors.BarCodeControl
    Friend WithEvents GroupControl50 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_BARKODSTD As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl51 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TXT_BARKOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents STOKYENIMI As Windows.Forms.Label
    Friend WithEvents KAYDETBUTONUAKTIF As Windows.Forms.Timer
    Friend WithEvents STOKIND As Windows.Forms.Label
End Class
