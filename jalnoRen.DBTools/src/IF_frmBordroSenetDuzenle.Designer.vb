<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBordroSenetDuzenle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmBordroSenetDuzenle))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.NERDENGELDI = New DevExpress.XtraEditors.LabelControl()
        Me.IND = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetNot = New DevExpress.XtraEditors.TextEdit()
        Me.txtSenetAdres2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtSenetAdres1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetVergiNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetVergiDairesi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetSehir = New DevExpress.XtraEditors.TextEdit()
        Me.txtSenetVade = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetTutar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSenetKesideEden = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.txtSenetNot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetAdres2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetAdres1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetVergiNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetVergiDairesi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetSehir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetVade.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetVade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetTutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenetKesideEden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(312, 239)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(89, 37)
        Me.SimpleButton1.TabIndex = 520
        Me.SimpleButton1.Text = "Tamam"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 239)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 37)
        Me.SimpleButton2.TabIndex = 521
        Me.SimpleButton2.Text = "İptal"
        '
        'NERDENGELDI
        '
        Me.NERDENGELDI.Location = New System.Drawing.Point(174, 263)
        Me.NERDENGELDI.Name = "NERDENGELDI"
        Me.NERDENGELDI.Size = New System.Drawing.Size(69, 13)
        Me.NERDENGELDI.TabIndex = 522
        Me.NERDENGELDI.Text = "NERDENGELDI"
        Me.NERDENGELDI.Visible = False
        '
        'IND
        '
        Me.IND.Location = New System.Drawing.Point(146, 263)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(6, 13)
        Me.IND.TabIndex = 523
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(45, 155)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl20.TabIndex = 542
        Me.LabelControl20.Text = "Adres 2 :"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(45, 129)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl19.TabIndex = 541
        Me.LabelControl19.Text = "Adres 1 :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(65, 209)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl21.TabIndex = 540
        Me.LabelControl21.Text = "Not :"
        '
        'txtSenetNot
        '
        Me.txtSenetNot.Location = New System.Drawing.Point(95, 206)
        Me.txtSenetNot.Name = "txtSenetNot"
        Me.txtSenetNot.Size = New System.Drawing.Size(306, 20)
        Me.txtSenetNot.TabIndex = 533
        '
        'txtSenetAdres2
        '
        Me.txtSenetAdres2.Location = New System.Drawing.Point(95, 152)
        Me.txtSenetAdres2.Name = "txtSenetAdres2"
        Me.txtSenetAdres2.Size = New System.Drawing.Size(306, 20)
        Me.txtSenetAdres2.TabIndex = 530
        '
        'txtSenetAdres1
        '
        Me.txtSenetAdres1.Location = New System.Drawing.Point(95, 126)
        Me.txtSenetAdres1.Name = "txtSenetAdres1"
        Me.txtSenetAdres1.Size = New System.Drawing.Size(306, 20)
        Me.txtSenetAdres1.TabIndex = 529
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(231, 77)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl17.TabIndex = 539
        Me.LabelControl17.Text = "* Vergi No :"
        '
        'txtSenetVergiNo
        '
        Me.txtSenetVergiNo.Enabled = False
        Me.txtSenetVergiNo.Location = New System.Drawing.Point(293, 74)
        Me.txtSenetVergiNo.Name = "txtSenetVergiNo"
        Me.txtSenetVergiNo.Properties.MaxLength = 11
        Me.txtSenetVergiNo.Size = New System.Drawing.Size(108, 20)
        Me.txtSenetVergiNo.TabIndex = 526
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(15, 77)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl16.TabIndex = 538
        Me.LabelControl16.Text = "* Vergi Dairesi :"
        '
        'txtSenetVergiDairesi
        '
        Me.txtSenetVergiDairesi.Enabled = False
        Me.txtSenetVergiDairesi.Location = New System.Drawing.Point(95, 74)
        Me.txtSenetVergiDairesi.Name = "txtSenetVergiDairesi"
        Me.txtSenetVergiDairesi.Size = New System.Drawing.Size(109, 20)
        Me.txtSenetVergiDairesi.TabIndex = 525
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(50, 103)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl15.TabIndex = 537
        Me.LabelControl15.Text = "* Şehir :"
        '
        'txtSenetSehir
        '
        Me.txtSenetSehir.Location = New System.Drawing.Point(95, 100)
        Me.txtSenetSehir.Name = "txtSenetSehir"
        Me.txtSenetSehir.Size = New System.Drawing.Size(306, 20)
        Me.txtSenetSehir.TabIndex = 528
        '
        'txtSenetVade
        '
        Me.txtSenetVade.EditValue = New Date(2017, 2, 12, 3, 41, 31, 528)
        Me.txtSenetVade.Location = New System.Drawing.Point(95, 180)
        Me.txtSenetVade.Name = "txtSenetVade"
        Me.txtSenetVade.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtSenetVade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSenetVade.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSenetVade.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtSenetVade.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None)
        Me.txtSenetVade.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.txtSenetVade.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtSenetVade.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtSenetVade.Size = New System.Drawing.Size(109, 20)
        Me.txtSenetVade.TabIndex = 531
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(49, 183)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl13.TabIndex = 536
        Me.LabelControl13.Text = "* Vade :"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(245, 183)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl14.TabIndex = 535
        Me.LabelControl14.Text = "* Tutar :"
        '
        'txtSenetTutar
        '
        Me.txtSenetTutar.EditValue = "0"
        Me.txtSenetTutar.Location = New System.Drawing.Point(293, 178)
        Me.txtSenetTutar.Name = "txtSenetTutar"
        Me.txtSenetTutar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtSenetTutar.Properties.Appearance.Options.UseFont = True
        Me.txtSenetTutar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSenetTutar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSenetTutar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSenetTutar.Properties.Mask.EditMask = "n2"
        Me.txtSenetTutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSenetTutar.Size = New System.Drawing.Size(108, 22)
        Me.txtSenetTutar.TabIndex = 532
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(15, 51)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl12.TabIndex = 534
        Me.LabelControl12.Text = "* Keşide Eden :"
        '
        'txtSenetKesideEden
        '
        Me.txtSenetKesideEden.Enabled = False
        Me.txtSenetKesideEden.Location = New System.Drawing.Point(95, 48)
        Me.txtSenetKesideEden.Name = "txtSenetKesideEden"
        Me.txtSenetKesideEden.Size = New System.Drawing.Size(306, 20)
        Me.txtSenetKesideEden.TabIndex = 524
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Teal
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(389, 25)
        Me.Label5.TabIndex = 527
        Me.Label5.Text = "Senet"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IF_frmBordroSenetDuzenle
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(413, 288)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.txtSenetNot)
        Me.Controls.Add(Me.txtSenetAdres2)
        Me.Controls.Add(Me.txtSenetAdres1)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtSenetVergiNo)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtSenetVergiDairesi)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtSenetSehir)
        Me.Controls.Add(Me.txtSenetVade)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.txtSenetTutar)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.txtSenetKesideEden)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.IND)
        Me.Controls.Add(Me.NERDENGELDI)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "IF_frmBordroSenetDuzenle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Senet Düzenle"
        Me.TopMost = True
        CType(Me.txtSenetNot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetAdres2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetAdres1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetVergiNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetVergiDairesi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetSehir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetVade.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetVade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetTutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenetKesideEden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetNot As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSenetAdres2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSenetAdres1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetVergiNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetVergiDairesi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetSehir As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSenetVade As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetTutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSenetKesideEden As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents NERDENGELDI As DevExpress.XtraEditors.LabelControl
    Public WithEvents IND As DevExpress.XtraEditors.LabelControl
End Class
