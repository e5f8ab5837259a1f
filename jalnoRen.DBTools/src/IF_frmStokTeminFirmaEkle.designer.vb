<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmStokTeminFirmaEkle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokTeminFirmaEkle))
        Me.CARIARAGRIDCONTROL = New DevExpress.XtraGrid.GridControl()
        Me.CARIARAGRIDVIEW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.STOKYENIMI = New System.Windows.Forms.Label()
        Me.STOKIND = New System.Windows.Forms.Label()
        CType(Me.CARIARAGRIDCONTROL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CARIARAGRIDVIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CARIARAGRIDCONTROL
        '
        Me.CARIARAGRIDCONTROL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CARIARAGRIDCONTROL.Location = New System.Drawing.Point(0, 0)
        Me.CARIARAGRIDCONTROL.MainView = Me.CARIARAGRIDVIEW
        Me.CARIARAGRIDCONTROL.Name = "CARIARAGRIDCONTROL"
        Me.CARIARAGRIDCONTROL.Size = New System.Drawing.Size(597, 364)
        Me.CARIARAGRIDCONTROL.TabIndex = 1
        Me.CARIARAGRIDCONTROL.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CARIARAGRIDVIEW})
        '
        'CARIARAGRIDVIEW
        '
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.Options.UseFont = True
        Me.CARIARAGRIDVIEW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.CARIARAGRIDVIEW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.CARIARAGRIDVIEW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.CARIARAGRIDVIEW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CARIARAGRIDVIEW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CARIARAGRIDVIEW.Appearance.Row.Options.UseBackColor = True
        Me.CARIARAGRIDVIEW.Appearance.Row.Options.UseBorderColor = True
        Me.CARIARAGRIDVIEW.Appearance.Row.Options.UseForeColor = True
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.Options.UseFont = True
        Me.CARIARAGRIDVIEW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.CARIARAGRIDVIEW.GridControl = Me.CARIARAGRIDCONTROL
        Me.CARIARAGRIDVIEW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.CARIARAGRIDVIEW.Name = "CARIARAGRIDVIEW"
        Me.CARIARAGRIDVIEW.OptionsBehavior.Editable = False
        Me.CARIARAGRIDVIEW.OptionsCustomization.AllowFilter = False
        Me.CARIARAGRIDVIEW.OptionsCustomization.AllowGroup = False
        Me.CARIARAGRIDVIEW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.[Nothing]
        Me.CARIARAGRIDVIEW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.CARIARAGRIDVIEW.OptionsFilter.AllowFilterEditor = False
        Me.CARIARAGRIDVIEW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.CARIARAGRIDVIEW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.CARIARAGRIDVIEW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.CARIARAGRIDVIEW.OptionsFind.AlwaysVisible = True
        Me.CARIARAGRIDVIEW.OptionsFind.ClearFindOnClose = False
        Me.CARIARAGRIDVIEW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.CARIARAGRIDVIEW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.CARIARAGRIDVIEW.OptionsFind.SearchInPreview = True
        Me.CARIARAGRIDVIEW.OptionsFind.ShowClearButton = False
        Me.CARIARAGRIDVIEW.OptionsFind.ShowCloseButton = False
        Me.CARIARAGRIDVIEW.OptionsFind.ShowFindButton = False
        Me.CARIARAGRIDVIEW.OptionsHint.ShowFooterHints = False
        Me.CARIARAGRIDVIEW.OptionsLayout.Columns.AddNewColumns = False
        Me.CARIARAGRIDVIEW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.CARIARAGRIDVIEW.OptionsMenu.EnableFooterMenu = False
        Me.CARIARAGRIDVIEW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.CARIARAGRIDVIEW.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.CARIARAGRIDVIEW.OptionsNavigation.AutoMoveRowFocus = False
        Me.CARIARAGRIDVIEW.OptionsPrint.PrintFooter = False
        Me.CARIARAGRIDVIEW.OptionsPrint.PrintGroupFooter = False
        Me.CARIARAGRIDVIEW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.CARIARAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.CARIARAGRIDVIEW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.CARIARAGRIDVIEW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.CARIARAGRIDVIEW.OptionsView.ShowGroupPanel = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(436, 8)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(130, 32)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Firmayı Seç"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(421, -60)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(14, 20)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "SimpleButton2"
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton19.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton19.ImageOptions.Image = CType(resources.GetObject("SimpleButton19.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton19.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton19.Location = New System.Drawing.Point(569, 8)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(24, 15)
        Me.SimpleButton19.TabIndex = 13
        '
        'STOKYENIMI
        '
        Me.STOKYENIMI.AutoSize = True
        Me.STOKYENIMI.Location = New System.Drawing.Point(410, 5)
        Me.STOKYENIMI.Name = "STOKYENIMI"
        Me.STOKYENIMI.Size = New System.Drawing.Size(13, 13)
        Me.STOKYENIMI.TabIndex = 14
        Me.STOKYENIMI.Text = "0"
        Me.STOKYENIMI.Visible = False
        '
        'STOKIND
        '
        Me.STOKIND.AutoSize = True
        Me.STOKIND.Location = New System.Drawing.Point(391, 5)
        Me.STOKIND.Name = "STOKIND"
        Me.STOKIND.Size = New System.Drawing.Size(13, 13)
        Me.STOKIND.TabIndex = 15
        Me.STOKIND.Text = "0"
        Me.STOKIND.Visible = False
        '
        'IF_frmStokTeminFirmaEkle
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(597, 364)
        Me.Controls.Add(Me.STOKIND)
        Me.Controls.Add(Me.STOKYENIMI)
        Me.Controls.Add(Me.SimpleButton19)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.CARIARAGRIDCONTROL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "IF_frmStokTeminFirmaEkle"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yeni Temin Edilen Firma Ekle"
        Me.TopMost = True
        CType(Me.CARIARAGRIDCONTROL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARIARAGRIDVIEW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CARIARAGRIDCONTROL As DevExpress.XtraGrid.GridControl
    Friend WithEvents CARIARAGRIDVIEW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents STOKYENIMI As System.Windows.Forms.Label
    Friend WithEvents STOKIND As System.Windows.Forms.Label
End Class
