<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmSecenekTipiDuzenle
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
        Me.IND = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSecenekAdi = New DevExpress.XtraEditors.TextEdit()
        Me.txtSecenekTipi = New DevExpress.XtraEditors.TextEdit()
        Me.chkZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.btnKAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIPTAL = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSecenekAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecenekTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IND
        '
        Me.IND.Location = New System.Drawing.Point(12, 110)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(6, 13)
        Me.IND.TabIndex = 7
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Seçenek Adı :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(21, 43)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Seçenek Tipi :"
        '
        'txtSecenekAdi
        '
        Me.txtSecenekAdi.Location = New System.Drawing.Point(94, 14)
        Me.txtSecenekAdi.Name = "txtSecenekAdi"
        Me.txtSecenekAdi.Size = New System.Drawing.Size(220, 20)
        Me.txtSecenekAdi.TabIndex = 0
        '
        'txtSecenekTipi
        '
        Me.txtSecenekTipi.Location = New System.Drawing.Point(94, 40)
        Me.txtSecenekTipi.Name = "txtSecenekTipi"
        Me.txtSecenekTipi.Size = New System.Drawing.Size(220, 20)
        Me.txtSecenekTipi.TabIndex = 1
        '
        'chkZorunlu
        '
        Me.chkZorunlu.Location = New System.Drawing.Point(92, 66)
        Me.chkZorunlu.Name = "chkZorunlu"
        Me.chkZorunlu.Properties.Caption = "Zorunlu"
        Me.chkZorunlu.Size = New System.Drawing.Size(120, 19)
        Me.chkZorunlu.TabIndex = 2
        '
        'btnKAYDET
        '
        Me.btnKAYDET.Location = New System.Drawing.Point(225, 96)
        Me.btnKAYDET.Name = "btnKAYDET"
        Me.btnKAYDET.Size = New System.Drawing.Size(89, 32)
        Me.btnKAYDET.TabIndex = 3
        Me.btnKAYDET.Text = "Kaydet"
        '
        'btnIPTAL
        '
        Me.btnIPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIPTAL.Location = New System.Drawing.Point(130, 96)
        Me.btnIPTAL.Name = "btnIPTAL"
        Me.btnIPTAL.Size = New System.Drawing.Size(89, 32)
        Me.btnIPTAL.TabIndex = 4
        Me.btnIPTAL.Text = "İptal"
        '
        'IF_frmSecenekTipiDuzenle
        '
        Me.AcceptButton = Me.btnKAYDET
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIPTAL
        Me.ClientSize = New System.Drawing.Size(330, 140)
        Me.Controls.Add(Me.IND)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtSecenekAdi)
        Me.Controls.Add(Me.txtSecenekTipi)
        Me.Controls.Add(Me.chkZorunlu)
        Me.Controls.Add(Me.btnKAYDET)
        Me.Controls.Add(Me.btnIPTAL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmSecenekTipiDuzenle"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seçenek Tipi"
        CType(Me.txtSecenekAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecenekTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents IND As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSecenekAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSecenekTipi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnKAYDET As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIPTAL As DevExpress.XtraEditors.SimpleButton
End Class
