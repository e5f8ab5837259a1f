<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmBelgeYazdir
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
        Me.DIZAYNYOLU = New DevExpress.XtraEditors.LabelControl()
        Me.BELGEIND = New DevExpress.XtraEditors.LabelControl()
        Me.CARIIND = New DevExpress.XtraEditors.LabelControl()
        Me.DIZAYNGD = New DevExpress.XtraGrid.GridControl()
        Me.DIZAYNGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnYAZDIR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIPTAL = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DIZAYNGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIZAYNGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BELGETIPI
        '
        Me.BELGETIPI.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BELGETIPI.Appearance.Options.UseFont = True
        Me.BELGETIPI.Location = New System.Drawing.Point(12, 12)
        Me.BELGETIPI.Name = "BELGETIPI"
        Me.BELGETIPI.Size = New System.Drawing.Size(0, 13)
        Me.BELGETIPI.TabIndex = 4
        '
        'DIZAYNYOLU
        '
        Me.DIZAYNYOLU.Location = New System.Drawing.Point(12, 31)
        Me.DIZAYNYOLU.Name = "DIZAYNYOLU"
        Me.DIZAYNYOLU.Size = New System.Drawing.Size(0, 13)
        Me.DIZAYNYOLU.TabIndex = 5
        '
        'BELGEIND
        '
        Me.BELGEIND.Location = New System.Drawing.Point(12, 300)
        Me.BELGEIND.Name = "BELGEIND"
        Me.BELGEIND.Size = New System.Drawing.Size(6, 13)
        Me.BELGEIND.TabIndex = 6
        Me.BELGEIND.Text = "0"
        Me.BELGEIND.Visible = False
        '
        'CARIIND
        '
        Me.CARIIND.Location = New System.Drawing.Point(30, 300)
        Me.CARIIND.Name = "CARIIND"
        Me.CARIIND.Size = New System.Drawing.Size(6, 13)
        Me.CARIIND.TabIndex = 7
        Me.CARIIND.Text = "0"
        Me.CARIIND.Visible = False
        '
        'DIZAYNGD
        '
        Me.DIZAYNGD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIZAYNGD.Location = New System.Drawing.Point(12, 52)
        Me.DIZAYNGD.MainView = Me.DIZAYNGW
        Me.DIZAYNGD.Name = "DIZAYNGD"
        Me.DIZAYNGD.Size = New System.Drawing.Size(400, 230)
        Me.DIZAYNGD.TabIndex = 0
        Me.DIZAYNGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DIZAYNGW})
        '
        'DIZAYNGW
        '
        Me.DIZAYNGW.GridControl = Me.DIZAYNGD
        Me.DIZAYNGW.Name = "DIZAYNGW"
        Me.DIZAYNGW.OptionsBehavior.Editable = False
        Me.DIZAYNGW.OptionsView.ShowGroupPanel = False
        Me.DIZAYNGW.OptionsView.ShowIndicator = False
        '
        'btnYAZDIR
        '
        Me.btnYAZDIR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnYAZDIR.Location = New System.Drawing.Point(323, 290)
        Me.btnYAZDIR.Name = "btnYAZDIR"
        Me.btnYAZDIR.Size = New System.Drawing.Size(89, 32)
        Me.btnYAZDIR.TabIndex = 1
        Me.btnYAZDIR.Text = "Yazdır"
        '
        'btnIPTAL
        '
        Me.btnIPTAL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIPTAL.Location = New System.Drawing.Point(228, 290)
        Me.btnIPTAL.Name = "btnIPTAL"
        Me.btnIPTAL.Size = New System.Drawing.Size(89, 32)
        Me.btnIPTAL.TabIndex = 2
        Me.btnIPTAL.Text = "İptal"
        '
        'IF_frmBelgeYazdir
        '
        Me.AcceptButton = Me.btnYAZDIR
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIPTAL
        Me.ClientSize = New System.Drawing.Size(424, 334)
        Me.Controls.Add(Me.BELGETIPI)
        Me.Controls.Add(Me.DIZAYNYOLU)
        Me.Controls.Add(Me.BELGEIND)
        Me.Controls.Add(Me.CARIIND)
        Me.Controls.Add(Me.DIZAYNGD)
        Me.Controls.Add(Me.btnYAZDIR)
        Me.Controls.Add(Me.btnIPTAL)
        Me.Name = "IF_frmBelgeYazdir"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Belge Yazdır"
        CType(Me.DIZAYNGD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIZAYNGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BELGETIPI As DevExpress.XtraEditors.LabelControl
    Public WithEvents DIZAYNYOLU As DevExpress.XtraEditors.LabelControl
    Public WithEvents BELGEIND As DevExpress.XtraEditors.LabelControl
    Public WithEvents CARIIND As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DIZAYNGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents DIZAYNGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnYAZDIR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIPTAL As DevExpress.XtraEditors.SimpleButton
End Class
