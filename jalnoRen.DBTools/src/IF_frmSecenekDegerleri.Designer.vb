<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmSecenekDegerleri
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmSecenekDegerleri))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SECENEKGD = New DevExpress.XtraGrid.GridControl()
        Me.SECENEKGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTOKIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBIRIMIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSECENEKIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSECENEKTIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtSecenekTipi = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSECENEKDEGERI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtSecenekDegeri = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colMIKTARLI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtMiktarli = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colFIYAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtFiyat = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colSIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSatirSil = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_IPTAL = New DevExpress.XtraEditors.SimpleButton()
        Me.BTN_KAYDET = New DevExpress.XtraEditors.SimpleButton()
        Me.STOKIND = New System.Windows.Forms.Label()
        Me.BIRIMIND = New System.Windows.Forms.Label()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SECENEKGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SECENEKGW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecenekTipi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecenekDegeri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMiktarli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiyat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSatirSil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.SECENEKGD)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(581, 344)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Stok Seçenek Değerleri"
        '
        'SECENEKGD
        '
        Me.SECENEKGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SECENEKGD.Location = New System.Drawing.Point(2, 20)
        Me.SECENEKGD.MainView = Me.SECENEKGW
        Me.SECENEKGD.Name = "SECENEKGD"
        Me.SECENEKGD.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtSecenekTipi, Me.txtSecenekDegeri, Me.txtMiktarli, Me.txtFiyat, Me.btnSatirSil})
        Me.SECENEKGD.Size = New System.Drawing.Size(577, 322)
        Me.SECENEKGD.TabIndex = 8
        Me.SECENEKGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SECENEKGW})
        '
        'SECENEKGW
        '
        Me.SECENEKGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SECENEKGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.SECENEKGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.SECENEKGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SECENEKGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.SECENEKGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.SECENEKGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.SECENEKGW.Appearance.FocusedRow.Options.UseFont = True
        Me.SECENEKGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.SECENEKGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SECENEKGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.SECENEKGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.SECENEKGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.SECENEKGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.SECENEKGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SECENEKGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.SECENEKGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.SECENEKGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.SECENEKGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SECENEKGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SECENEKGW.Appearance.Row.Options.UseBackColor = True
        Me.SECENEKGW.Appearance.Row.Options.UseBorderColor = True
        Me.SECENEKGW.Appearance.Row.Options.UseForeColor = True
        Me.SECENEKGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.SECENEKGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SECENEKGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SECENEKGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SECENEKGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.SECENEKGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.SECENEKGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.SECENEKGW.Appearance.SelectedRow.Options.UseFont = True
        Me.SECENEKGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.SECENEKGW.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIND, Me.colSTOKIND, Me.colBIRIMIND, Me.colSECENEKIND, Me.colSECENEKTIPI, Me.colSECENEKDEGERI, Me.colMIKTARLI, Me.colFIYAT, Me.colSIL})
        Me.SECENEKGW.GridControl = Me.SECENEKGD
        Me.SECENEKGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.SECENEKGW.Name = "SECENEKGW"
        Me.SECENEKGW.NewItemRowText = "Yeni Satır Eklemek İçin Tıklayın.."
        Me.SECENEKGW.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.SECENEKGW.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.SECENEKGW.OptionsEditForm.ActionOnModifiedRowChange = CType(3, DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction)
        Me.SECENEKGW.OptionsFilter.ShowAllTableValuesInFilterPopup = True
        Me.SECENEKGW.OptionsFilter.UseNewCustomFilterDialog = True
        Me.SECENEKGW.OptionsFind.ClearFindOnClose = False
        Me.SECENEKGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.SECENEKGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.SECENEKGW.OptionsFind.SearchInPreview = True
        Me.SECENEKGW.OptionsFind.ShowClearButton = False
        Me.SECENEKGW.OptionsFind.ShowCloseButton = False
        Me.SECENEKGW.OptionsFind.ShowFindButton = False
        Me.SECENEKGW.OptionsHint.ShowFooterHints = False
        Me.SECENEKGW.OptionsLayout.Columns.AddNewColumns = False
        Me.SECENEKGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.SECENEKGW.OptionsMenu.EnableFooterMenu = False
        Me.SECENEKGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.SECENEKGW.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.SECENEKGW.OptionsNavigation.AutoFocusNewRow = True
        Me.SECENEKGW.OptionsPrint.PrintFooter = False
        Me.SECENEKGW.OptionsPrint.PrintGroupFooter = False
        Me.SECENEKGW.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.SECENEKGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SECENEKGW.OptionsSelection.MultiSelect = True
        Me.SECENEKGW.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.SECENEKGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.SECENEKGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.SECENEKGW.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.SECENEKGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.SECENEKGW.OptionsView.ShowFooter = True
        Me.SECENEKGW.OptionsView.ShowGroupPanel = False
        Me.SECENEKGW.OptionsView.ShowIndicator = False
        Me.SECENEKGW.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Indicator
        '
        'colIND
        '
        Me.colIND.Caption = "IND"
        Me.colIND.FieldName = "IND"
        Me.colIND.Name = "colIND"
        Me.colIND.OptionsColumn.AllowEdit = False
        '
        'colSTOKIND
        '
        Me.colSTOKIND.Caption = "STOKIND"
        Me.colSTOKIND.FieldName = "STOKIND"
        Me.colSTOKIND.Name = "colSTOKIND"
        Me.colSTOKIND.OptionsColumn.AllowEdit = False
        '
        'colBIRIMIND
        '
        Me.colBIRIMIND.Caption = "BIRIMIND"
        Me.colBIRIMIND.FieldName = "BIRIMIND"
        Me.colBIRIMIND.Name = "colBIRIMIND"
        Me.colBIRIMIND.OptionsColumn.AllowEdit = False
        '
        'colSECENEKIND
        '
        Me.colSECENEKIND.Caption = "SECENEKIND"
        Me.colSECENEKIND.FieldName = "SECENEKIND"
        Me.colSECENEKIND.Name = "colSECENEKIND"
        Me.colSECENEKIND.OptionsColumn.AllowEdit = False
        '
        'colSECENEKTIPI
        '
        Me.colSECENEKTIPI.Caption = "SECENEKTIPI"
        Me.colSECENEKTIPI.ColumnEdit = Me.txtSecenekTipi
        Me.colSECENEKTIPI.FieldName = "SECENEKTIPI"
        Me.colSECENEKTIPI.Name = "colSECENEKTIPI"
        Me.colSECENEKTIPI.Visible = True
        Me.colSECENEKTIPI.VisibleIndex = 0
        Me.colSECENEKTIPI.Width = 112
        '
        'txtSecenekTipi
        '
        Me.txtSecenekTipi.AutoHeight = False
        Me.txtSecenekTipi.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSecenekTipi.Name = "txtSecenekTipi"
        Me.txtSecenekTipi.TextEditStyle = CType(2, DevExpress.XtraEditors.Controls.TextEditStyles)
        '
        'colSECENEKDEGERI
        '
        Me.colSECENEKDEGERI.Caption = "SECENEKDEGERI"
        Me.colSECENEKDEGERI.ColumnEdit = Me.txtSecenekDegeri
        Me.colSECENEKDEGERI.FieldName = "SECENEKDEGERI"
        Me.colSECENEKDEGERI.Name = "colSECENEKDEGERI"
        Me.colSECENEKDEGERI.Visible = True
        Me.colSECENEKDEGERI.VisibleIndex = 1
        Me.colSECENEKDEGERI.Width = 213
        '
        'txtSecenekDegeri
        '
        Me.txtSecenekDegeri.AutoHeight = False
        Me.txtSecenekDegeri.Name = "txtSecenekDegeri"
        '
        'colMIKTARLI
        '
        Me.colMIKTARLI.Caption = "MIKTARLI"
        Me.colMIKTARLI.ColumnEdit = Me.txtMiktarli
        Me.colMIKTARLI.FieldName = "MIKTARLI"
        Me.colMIKTARLI.Name = "colMIKTARLI"
        Me.colMIKTARLI.Visible = True
        Me.colMIKTARLI.VisibleIndex = 3
        Me.colMIKTARLI.Width = 73
        '
        'txtMiktarli
        '
        Me.txtMiktarli.AutoHeight = False
        Me.txtMiktarli.Name = "txtMiktarli"
        Me.txtMiktarli.NullText = "False"
        '
        'colFIYAT
        '
        Me.colFIYAT.Caption = "FIYAT"
        Me.colFIYAT.ColumnEdit = Me.txtFiyat
        Me.colFIYAT.DisplayFormat.FormatString = "n2"
        Me.colFIYAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFIYAT.FieldName = "FIYAT"
        Me.colFIYAT.GroupFormat.FormatString = "n2"
        Me.colFIYAT.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFIYAT.Name = "colFIYAT"
        Me.colFIYAT.Visible = True
        Me.colFIYAT.VisibleIndex = 2
        Me.colFIYAT.Width = 148
        '
        'txtFiyat
        '
        Me.txtFiyat.AutoHeight = False
        Me.txtFiyat.DisplayFormat.FormatString = "n2"
        Me.txtFiyat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFiyat.EditFormat.FormatString = "n2"
        Me.txtFiyat.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtFiyat.Name = "txtFiyat"
        Me.txtFiyat.NullText = "0,00"
        '
        'colSIL
        '
        Me.colSIL.Caption = "SIL"
        Me.colSIL.ColumnEdit = Me.btnSatirSil
        Me.colSIL.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.colSIL.Name = "colSIL"
        Me.colSIL.Visible = True
        Me.colSIL.VisibleIndex = 4
        Me.colSIL.Width = 27
        '
        'btnSatirSil
        '
        Me.btnSatirSil.Appearance.Font = New System.Drawing.Font("Tahoma", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnSatirSil.Appearance.Options.UseFont = True
        Me.btnSatirSil.AutoHeight = False
        Me.btnSatirSil.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnSatirSil.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnSatirSil.Image = CType(resources.GetObject("btnSatirSil.Image"), System.Drawing.Image)
        Me.btnSatirSil.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSatirSil.Name = "btnSatirSil"
        Me.btnSatirSil.StartKey = New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys))
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Controls.Add(Me.BTN_IPTAL)
        Me.GroupControl2.Controls.Add(Me.BTN_KAYDET)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 362)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(581, 46)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Stok Seçenek Değerleri"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton2.Location = New System.Drawing.Point(312, 5)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(146, 36)
        Me.SimpleButton2.TabIndex = 48
        Me.SimpleButton2.Text = "Seçenekleri Kopyala"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton1.Location = New System.Drawing.Point(163, 5)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(146, 36)
        Me.SimpleButton1.TabIndex = 47
        Me.SimpleButton1.Text = "&Seçenek Tipi Tanımları"
        '
        'BTN_IPTAL
        '
        Me.BTN_IPTAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_IPTAL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BTN_IPTAL.Image = CType(resources.GetObject("BTN_IPTAL.Image"), System.Drawing.Image)
        Me.BTN_IPTAL.Location = New System.Drawing.Point(5, 5)
        Me.BTN_IPTAL.Name = "BTN_IPTAL"
        Me.BTN_IPTAL.Size = New System.Drawing.Size(108, 36)
        Me.BTN_IPTAL.TabIndex = 46
        Me.BTN_IPTAL.Text = "İptal"
        '
        'BTN_KAYDET
        '
        Me.BTN_KAYDET.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_KAYDET.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BTN_KAYDET.Appearance.Options.UseFont = True
        Me.BTN_KAYDET.Image = CType(resources.GetObject("BTN_KAYDET.Image"), System.Drawing.Image)
        Me.BTN_KAYDET.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.BTN_KAYDET.Location = New System.Drawing.Point(461, 5)
        Me.BTN_KAYDET.Name = "BTN_KAYDET"
        Me.BTN_KAYDET.Size = New System.Drawing.Size(115, 36)
        Me.BTN_KAYDET.TabIndex = 45
        Me.BTN_KAYDET.Text = "&Kaydet"
        '
        'STOKIND
        '
        Me.STOKIND.AutoSize = True
        Me.STOKIND.Location = New System.Drawing.Point(541, 3)
        Me.STOKIND.Name = "STOKIND"
        Me.STOKIND.Size = New System.Drawing.Size(13, 13)
        Me.STOKIND.TabIndex = 2
        Me.STOKIND.Text = "0"
        Me.STOKIND.Visible = False
        '
        'BIRIMIND
        '
        Me.BIRIMIND.AutoSize = True
        Me.BIRIMIND.Location = New System.Drawing.Point(525, 3)
        Me.BIRIMIND.Name = "BIRIMIND"
        Me.BIRIMIND.Size = New System.Drawing.Size(13, 13)
        Me.BIRIMIND.TabIndex = 3
        Me.BIRIMIND.Text = "0"
        Me.BIRIMIND.Visible = False
        '
        'frmStokSecenekDegerleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 420)
        Me.Controls.Add(Me.BIRIMIND)
        Me.Controls.Add(Me.STOKIND)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStokSecenekDegerleri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stok Seçenek Değerleri"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.SECENEKGD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SECENEKGW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecenekTipi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecenekDegeri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMiktarli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiyat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSatirSil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SECENEKGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents SECENEKGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTOKIND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBIRIMIND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSECENEKIND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSECENEKTIPI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtSecenekTipi As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colSECENEKDEGERI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtSecenekDegeri As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colMIKTARLI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtMiktarli As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colFIYAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtFiyat As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_IPTAL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTN_KAYDET As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents STOKIND As System.Windows.Forms.Label
    Friend WithEvents BIRIMIND As System.Windows.Forms.Label
    Friend WithEvents colSIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSatirSil As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
