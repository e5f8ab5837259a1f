<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmExcelBelgeImport
    Inherits DevExpress.XtraEditors.XtraForm

    'Form, bileşen listesini temizlemeye ilişkin dispose öğesini geçersiz kılar.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Designer tarafından gerekli
    Private components As System.ComponentModel.IContainer

    'Form üzerinde değişiklik yapmak için Windows Form Designer'ı kullanın.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmExcelBelgeImport))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblToplamKayitSayisi1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.EXCELGD = New DevExpress.XtraGrid.GridControl()
        Me.EXCELGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTOKKODU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMALINCINSI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBIRIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMIKTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBIRIMFIYAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISK1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISK3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATISFIYATI1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATISFIYATI2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATISFIYATI3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colALISFIYATI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMALIYET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblAktarimDurumu = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBelgeTipi = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.EXCELGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EXCELGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.lblToplamKayitSayisi1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.ProgressBar1)
        Me.GroupControl1.Controls.Add(Me.EXCELGD)
        Me.GroupControl1.Controls.Add(Me.lblAktarimDurumu)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.lblBelgeTipi)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(351, 133)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Aktarım Bilgisi"
        '
        'lblToplamKayitSayisi1
        '
        Me.lblToplamKayitSayisi1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblToplamKayitSayisi1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblToplamKayitSayisi1.Appearance.Options.UseFont = True
        Me.lblToplamKayitSayisi1.Appearance.Options.UseForeColor = True
        Me.lblToplamKayitSayisi1.Location = New System.Drawing.Point(91, 51)
        Me.lblToplamKayitSayisi1.Name = "lblToplamKayitSayisi1"
        Me.lblToplamKayitSayisi1.Size = New System.Drawing.Size(7, 13)
        Me.lblToplamKayitSayisi1.TabIndex = 4
        Me.lblToplamKayitSayisi1.Text = "0"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(24, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Kayıt Sayısı :"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(24, 75)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(304, 24)
        Me.ProgressBar1.TabIndex = 8
        '
        'EXCELGD
        '
        Me.EXCELGD.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.EXCELGD.Location = New System.Drawing.Point(5, 209)
        Me.EXCELGD.MainView = Me.EXCELGW
        Me.EXCELGD.Name = "EXCELGD"
        Me.EXCELGD.Size = New System.Drawing.Size(922, 452)
        Me.EXCELGD.TabIndex = 7
        Me.EXCELGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.EXCELGW})
        '
        'EXCELGW
        '
        Me.EXCELGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.EXCELGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.EXCELGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.EXCELGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.EXCELGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.EXCELGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.EXCELGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.EXCELGW.Appearance.FocusedRow.Options.UseFont = True
        Me.EXCELGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.EXCELGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.EXCELGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.EXCELGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.EXCELGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.EXCELGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.EXCELGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.EXCELGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.EXCELGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.EXCELGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.EXCELGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EXCELGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EXCELGW.Appearance.Row.Options.UseBackColor = True
        Me.EXCELGW.Appearance.Row.Options.UseBorderColor = True
        Me.EXCELGW.Appearance.Row.Options.UseForeColor = True
        Me.EXCELGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.EXCELGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EXCELGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.EXCELGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.EXCELGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.EXCELGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.EXCELGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.EXCELGW.Appearance.SelectedRow.Options.UseFont = True
        Me.EXCELGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.EXCELGW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.EXCELGW.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBARKOD, Me.colSTOKKODU, Me.colMALINCINSI, Me.colBIRIM, Me.colMIKTAR, Me.colBIRIMFIYAT, Me.colKDV, Me.colISK1, Me.colISK2, Me.colISK3, Me.colSATISFIYATI1, Me.colSATISFIYATI2, Me.colSATISFIYATI3, Me.colALISFIYATI, Me.colMALIYET})
        Me.EXCELGW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.EXCELGW.GridControl = Me.EXCELGD
        Me.EXCELGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.EXCELGW.Name = "EXCELGW"
        Me.EXCELGW.OptionsBehavior.Editable = False
        Me.EXCELGW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.EXCELGW.OptionsEditForm.ActionOnModifiedRowChange = DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction.UseCommitEvent
        Me.EXCELGW.OptionsFilter.AllowColumnMRUFilterList = False
        Me.EXCELGW.OptionsFilter.AllowFilterEditor = False
        Me.EXCELGW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.EXCELGW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.EXCELGW.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.EXCELGW.OptionsFind.AlwaysVisible = True
        Me.EXCELGW.OptionsFind.ClearFindOnClose = False
        Me.EXCELGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.EXCELGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.EXCELGW.OptionsFind.SearchInPreview = True
        Me.EXCELGW.OptionsFind.ShowClearButton = False
        Me.EXCELGW.OptionsFind.ShowCloseButton = False
        Me.EXCELGW.OptionsFind.ShowFindButton = False
        Me.EXCELGW.OptionsHint.ShowFooterHints = False
        Me.EXCELGW.OptionsLayout.Columns.AddNewColumns = False
        Me.EXCELGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.EXCELGW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.EXCELGW.OptionsMenu.EnableGroupPanelMenu = False
        Me.EXCELGW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.EXCELGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.EXCELGW.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.EXCELGW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.EXCELGW.OptionsMenu.ShowSplitItem = False
        Me.EXCELGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.EXCELGW.OptionsPrint.PrintFooter = False
        Me.EXCELGW.OptionsPrint.PrintGroupFooter = False
        Me.EXCELGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.EXCELGW.OptionsSelection.MultiSelect = True
        Me.EXCELGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.EXCELGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
        Me.EXCELGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.EXCELGW.OptionsView.ShowFooter = True
        Me.EXCELGW.OptionsView.ShowGroupPanel = False
        Me.EXCELGW.OptionsView.ShowIndicator = False
        '
        'colBARKOD
        '
        Me.colBARKOD.Caption = "BARKOD"
        Me.colBARKOD.FieldName = "BARKOD"
        Me.colBARKOD.Name = "colBARKOD"
        Me.colBARKOD.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colBARKOD.Visible = True
        Me.colBARKOD.VisibleIndex = 0
        '
        'colSTOKKODU
        '
        Me.colSTOKKODU.Caption = "STOKKODU"
        Me.colSTOKKODU.FieldName = "STOKKODU"
        Me.colSTOKKODU.Name = "colSTOKKODU"
        Me.colSTOKKODU.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSTOKKODU.Visible = True
        Me.colSTOKKODU.VisibleIndex = 1
        '
        'colMALINCINSI
        '
        Me.colMALINCINSI.Caption = "MALINCINSI"
        Me.colMALINCINSI.FieldName = "MALINCINSI"
        Me.colMALINCINSI.Name = "colMALINCINSI"
        Me.colMALINCINSI.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colMALINCINSI.Visible = True
        Me.colMALINCINSI.VisibleIndex = 2
        '
        'colBIRIM
        '
        Me.colBIRIM.Caption = "BIRIM"
        Me.colBIRIM.FieldName = "BIRIM"
        Me.colBIRIM.Name = "colBIRIM"
        Me.colBIRIM.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colBIRIM.Visible = True
        Me.colBIRIM.VisibleIndex = 3
        '
        'colMIKTAR
        '
        Me.colMIKTAR.Caption = "MIKTAR"
        Me.colMIKTAR.FieldName = "MIKTAR"
        Me.colMIKTAR.Name = "colMIKTAR"
        Me.colMIKTAR.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colMIKTAR.Visible = True
        Me.colMIKTAR.VisibleIndex = 14
        '
        'colBIRIMFIYAT
        '
        Me.colBIRIMFIYAT.Caption = "BIRIMFIYAT"
        Me.colBIRIMFIYAT.FieldName = "BIRIMFIYAT"
        Me.colBIRIMFIYAT.Name = "colBIRIMFIYAT"
        Me.colBIRIMFIYAT.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colBIRIMFIYAT.Visible = True
        Me.colBIRIMFIYAT.VisibleIndex = 4
        '
        'colKDV
        '
        Me.colKDV.Caption = "KDV"
        Me.colKDV.FieldName = "KDV"
        Me.colKDV.Name = "colKDV"
        Me.colKDV.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colKDV.Visible = True
        Me.colKDV.VisibleIndex = 5
        '
        'colISK1
        '
        Me.colISK1.Caption = "ISK1"
        Me.colISK1.FieldName = "ISK1"
        Me.colISK1.Name = "colISK1"
        Me.colISK1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colISK1.Visible = True
        Me.colISK1.VisibleIndex = 6
        '
        'colISK2
        '
        Me.colISK2.Caption = "ISK2"
        Me.colISK2.FieldName = "ISK2"
        Me.colISK2.Name = "colISK2"
        Me.colISK2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colISK2.Visible = True
        Me.colISK2.VisibleIndex = 7
        '
        'colISK3
        '
        Me.colISK3.Caption = "ISK3"
        Me.colISK3.FieldName = "ISK3"
        Me.colISK3.Name = "colISK3"
        Me.colISK3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colISK3.Visible = True
        Me.colISK3.VisibleIndex = 8
        '
        'colSATISFIYATI1
        '
        Me.colSATISFIYATI1.Caption = "SATISFIYATI1"
        Me.colSATISFIYATI1.FieldName = "SATISFIYATI1"
        Me.colSATISFIYATI1.Name = "colSATISFIYATI1"
        Me.colSATISFIYATI1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSATISFIYATI1.Visible = True
        Me.colSATISFIYATI1.VisibleIndex = 9
        '
        'colSATISFIYATI2
        '
        Me.colSATISFIYATI2.Caption = "SATISFIYATI2"
        Me.colSATISFIYATI2.FieldName = "SATISFIYATI2"
        Me.colSATISFIYATI2.Name = "colSATISFIYATI2"
        Me.colSATISFIYATI2.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSATISFIYATI2.Visible = True
        Me.colSATISFIYATI2.VisibleIndex = 10
        '
        'colSATISFIYATI3
        '
        Me.colSATISFIYATI3.Caption = "SATISFIYATI3"
        Me.colSATISFIYATI3.FieldName = "SATISFIYATI3"
        Me.colSATISFIYATI3.Name = "colSATISFIYATI3"
        Me.colSATISFIYATI3.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colSATISFIYATI3.Visible = True
        Me.colSATISFIYATI3.VisibleIndex = 11
        '
        'colALISFIYATI
        '
        Me.colALISFIYATI.Caption = "ALISFIYATI"
        Me.colALISFIYATI.FieldName = "ALISFIYATI"
        Me.colALISFIYATI.Name = "colALISFIYATI"
        Me.colALISFIYATI.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colALISFIYATI.Visible = True
        Me.colALISFIYATI.VisibleIndex = 12
        '
        'colMALIYET
        '
        Me.colMALIYET.Caption = "MALIYET"
        Me.colMALIYET.FieldName = "MALIYET"
        Me.colMALIYET.Name = "colMALIYET"
        Me.colMALIYET.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colMALIYET.Visible = True
        Me.colMALIYET.VisibleIndex = 13
        '
        'lblAktarimDurumu
        '
        Me.lblAktarimDurumu.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblAktarimDurumu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAktarimDurumu.Appearance.Options.UseFont = True
        Me.lblAktarimDurumu.Appearance.Options.UseForeColor = True
        Me.lblAktarimDurumu.Location = New System.Drawing.Point(264, 105)
        Me.lblAktarimDurumu.Name = "lblAktarimDurumu"
        Me.lblAktarimDurumu.Size = New System.Drawing.Size(52, 13)
        Me.lblAktarimDurumu.TabIndex = 6
        Me.lblAktarimDurumu.Text = "0/0 Kayıt"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(175, 105)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Aktarım Durumu :"
        '
        'lblBelgeTipi
        '
        Me.lblBelgeTipi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBelgeTipi.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBelgeTipi.Appearance.Options.UseFont = True
        Me.lblBelgeTipi.Appearance.Options.UseForeColor = True
        Me.lblBelgeTipi.Location = New System.Drawing.Point(91, 33)
        Me.lblBelgeTipi.Name = "lblBelgeTipi"
        Me.lblBelgeTipi.Size = New System.Drawing.Size(57, 13)
        Me.lblBelgeTipi.TabIndex = 3
        Me.lblBelgeTipi.Text = "BELGETIPI"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(33, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Belge Tipi :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 142)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 49)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(0, 13)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(84, 31)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "İptal"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(270, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(81, 31)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Aktar"
        '
        'BackgroundWorker1
        '
        '
        'IF_frmExcelBelgeImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton2
        Me.ClientSize = New System.Drawing.Size(375, 203)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IF_frmExcelBelgeImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Excel Belge İçe Al"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.EXCELGD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EXCELGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EXCELGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents EXCELGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents colBARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTOKKODU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMALINCINSI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBIRIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMIKTAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBIRIMFIYAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISK1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISK3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATISFIYATI1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATISFIYATI2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATISFIYATI3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALISFIYATI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMALIYET As DevExpress.XtraGrid.Columns.GridColumn
    Public WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Public WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblAktarimDurumu As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblToplamKayitSayisi1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblBelgeTipi As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

End Class
