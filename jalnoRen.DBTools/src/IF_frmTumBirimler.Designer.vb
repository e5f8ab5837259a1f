<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmTumBirimler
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmTumBirimler))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TUMBIRIMLERGD = New DevExpress.XtraGrid.GridControl()
        Me.TUMBIRIMLERGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.BTN_IPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_KAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.STOKYENIMI = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.STOKIND = New System.Windows.Forms.Label()
        Me.ISLEMTIPI = New System.Windows.Forms.Label()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TUMBIRIMLERGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TUMBIRIMLERGW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.TUMBIRIMLERGD)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 67)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(621, 295)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Tanımlı Birimler"
        '
        'TUMBIRIMLERGD
        '
        Me.TUMBIRIMLERGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.TUMBIRIMLERGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TUMBIRIMLERGD.Location = New System.Drawing.Point(2, 20)
        Me.TUMBIRIMLERGD.MainView = Me.TUMBIRIMLERGW
        Me.TUMBIRIMLERGD.Name = "TUMBIRIMLERGD"
        Me.TUMBIRIMLERGD.Size = New System.Drawing.Size(617, 273)
        Me.TUMBIRIMLERGD.TabIndex = 2
        Me.TUMBIRIMLERGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TUMBIRIMLERGW})
        '
        'TUMBIRIMLERGW
        '
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.Options.UseFont = True
        Me.TUMBIRIMLERGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.TUMBIRIMLERGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TUMBIRIMLERGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.TUMBIRIMLERGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.TUMBIRIMLERGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.TUMBIRIMLERGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.TUMBIRIMLERGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TUMBIRIMLERGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TUMBIRIMLERGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.TUMBIRIMLERGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.TUMBIRIMLERGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TUMBIRIMLERGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TUMBIRIMLERGW.Appearance.Row.Options.UseBackColor = True
        Me.TUMBIRIMLERGW.Appearance.Row.Options.UseBorderColor = True
        Me.TUMBIRIMLERGW.Appearance.Row.Options.UseForeColor = True
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.Options.UseFont = True
        Me.TUMBIRIMLERGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.TUMBIRIMLERGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TUMBIRIMLERGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.TUMBIRIMLERGW.GridControl = Me.TUMBIRIMLERGD
        Me.TUMBIRIMLERGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.TUMBIRIMLERGW.Name = "TUMBIRIMLERGW"
        Me.TUMBIRIMLERGW.OptionsBehavior.Editable = False
        Me.TUMBIRIMLERGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.TUMBIRIMLERGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.SaveWithPrompt
        Me.TUMBIRIMLERGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.TUMBIRIMLERGW.OptionsFilter.AllowFilterEditor = False
        Me.TUMBIRIMLERGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.TUMBIRIMLERGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.TUMBIRIMLERGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.TUMBIRIMLERGW.OptionsFind.ClearFindOnClose = False
        Me.TUMBIRIMLERGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.TUMBIRIMLERGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.TUMBIRIMLERGW.OptionsFind.SearchInPreview = True
        Me.TUMBIRIMLERGW.OptionsFind.ShowClearButton = False
        Me.TUMBIRIMLERGW.OptionsFind.ShowCloseButton = False
        Me.TUMBIRIMLERGW.OptionsFind.ShowFindButton = False
        Me.TUMBIRIMLERGW.OptionsHint.ShowFooterHints = False
        Me.TUMBIRIMLERGW.OptionsLayout.Columns.AddNewColumns = False
        Me.TUMBIRIMLERGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.TUMBIRIMLERGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.TUMBIRIMLERGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.TUMBIRIMLERGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.TUMBIRIMLERGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.TUMBIRIMLERGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.TUMBIRIMLERGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.TUMBIRIMLERGW.OptionsMenu.ShowSplitItem = False
        Me.TUMBIRIMLERGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.TUMBIRIMLERGW.OptionsPrint.PrintFooter = False
        Me.TUMBIRIMLERGW.OptionsPrint.PrintGroupFooter = False
        Me.TUMBIRIMLERGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.TUMBIRIMLERGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.TUMBIRIMLERGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.TUMBIRIMLERGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.TUMBIRIMLERGW.OptionsView.ShowFooter = True
        Me.TUMBIRIMLERGW.OptionsView.ShowGroupPanel = False
        Me.TUMBIRIMLERGW.OptionsView.ShowIndicator = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.BTN_IPTAL)
        Me.GroupControl2.Controls.Add(Me.BTN_KAYDET)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 368)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(621, 58)
        Me.GroupControl2.TabIndex = 43
        Me.GroupControl2.Text = "GroupControl2"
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
        Me.BTN_IPTAL.Text = "Kapat"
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
        Me.BTN_KAYDET.Location = New System.Drawing.Point(491, 5)
        Me.BTN_KAYDET.Name = "BTN_KAYDET"
        Me.BTN_KAYDET.Size = New System.Drawing.Size(125, 48)
        Me.BTN_KAYDET.TabIndex = 43
        Me.BTN_KAYDET.Text = "Tamam"
        '
        'STOKYENIMI
        '
        Me.STOKYENIMI.AutoSize = True
        Me.STOKYENIMI.Location = New System.Drawing.Point(583, 4)
        Me.STOKYENIMI.Name = "STOKYENIMI"
        Me.STOKYENIMI.Size = New System.Drawing.Size(13, 13)
        Me.STOKYENIMI.TabIndex = 44
        Me.STOKYENIMI.Text = "0"
        Me.STOKYENIMI.Visible = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.SimpleButton14)
        Me.GroupControl4.Controls.Add(Me.SimpleButton16)
        Me.GroupControl4.Controls.Add(Me.SimpleButton18)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 11)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(621, 58)
        Me.GroupControl4.TabIndex = 45
        Me.GroupControl4.Text = "Birim İşlemleri"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton14.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton14.ImageOptions.Image = CType(resources.GetObject("SimpleButton14.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton14.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton14.Location = New System.Drawing.Point(593, 3)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(24, 15)
        Me.SimpleButton14.TabIndex = 11
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton16.ImageOptions.Image = CType(resources.GetObject("SimpleButton16.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton16.Location = New System.Drawing.Point(511, 21)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(107, 34)
        Me.SimpleButton16.TabIndex = 1
        Me.SimpleButton16.Text = "Birim Düzenle"
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton18.ImageOptions.Image = CType(resources.GetObject("SimpleButton18.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton18.Location = New System.Drawing.Point(402, 21)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(107, 34)
        Me.SimpleButton18.TabIndex = 0
        Me.SimpleButton18.Text = "Yeni Birim Ekle"
        '
        'STOKIND
        '
        Me.STOKIND.AutoSize = True
        Me.STOKIND.Location = New System.Drawing.Point(554, 4)
        Me.STOKIND.Name = "STOKIND"
        Me.STOKIND.Size = New System.Drawing.Size(13, 13)
        Me.STOKIND.TabIndex = 46
        Me.STOKIND.Text = "0"
        Me.STOKIND.Visible = False
        '
        'ISLEMTIPI
        '
        Me.ISLEMTIPI.AutoSize = True
        Me.ISLEMTIPI.Location = New System.Drawing.Point(478, 4)
        Me.ISLEMTIPI.Name = "ISLEMTIPI"
        Me.ISLEMTIPI.Size = New System.Drawing.Size(56, 13)
        Me.ISLEMTIPI.TabIndex = 47
        Me.ISLEMTIPI.Text = "ISLEMTIPI"
        Me.ISLEMTIPI.Visible = False
        '
        'IF_frmTumBirimler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_IPTAL
        Me.ClientSize = New System.Drawing.Size(645, 438)
        Me.Controls.Add(Me.ISLEMTIPI)
        Me.Controls.Add(Me.STOKIND)
        Me.Controls.Add(Me.STOKYENIMI)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "IF_frmTumBirimler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stok Kartı Birimleri"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TUMBIRIMLERGD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TUMBIRIMLERGW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BTN_IPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_KAYDET As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TUMBIRIMLERGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents TUMBIRIMLERGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton18 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents STOKYENIMI As System.Windows.Forms.Label
    Public WithEvents STOKIND As System.Windows.Forms.Label
    Public WithEvents ISLEMTIPI As System.Windows.Forms.Label
End Class
