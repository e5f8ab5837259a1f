<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IF_frmSecenekTipiTanimlari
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmSecenekTipiTanimlari))
        Me.ETICARETADI = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.KARGOSABLONUGD = New DevExpress.XtraGrid.GridControl()
        Me.KARGOSABLONUGW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSECENEKADI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSECENEKTIPI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZORUNLU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.KARGOSABLONUGD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KARGOSABLONUGW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ETICARETADI
        '
        Me.ETICARETADI.Location = New System.Drawing.Point(320, 3)
        Me.ETICARETADI.Name = "ETICARETADI"
        Me.ETICARETADI.Size = New System.Drawing.Size(6, 13)
        Me.ETICARETADI.TabIndex = 0
        Me.ETICARETADI.Text = "0"
        Me.ETICARETADI.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.KARGOSABLONUGD)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(323, 235)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Kargo Şablonları"
        '
        'KARGOSABLONUGD
        '
        Me.KARGOSABLONUGD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KARGOSABLONUGD.Location = New System.Drawing.Point(2, 20)
        Me.KARGOSABLONUGD.MainView = Me.KARGOSABLONUGW
        Me.KARGOSABLONUGD.Name = "KARGOSABLONUGD"
        Me.KARGOSABLONUGD.Size = New System.Drawing.Size(319, 213)
        Me.KARGOSABLONUGD.TabIndex = 9
        Me.KARGOSABLONUGD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.KARGOSABLONUGW})
        '
        'KARGOSABLONUGW
        '
        Me.KARGOSABLONUGW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.KARGOSABLONUGW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.KARGOSABLONUGW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.KARGOSABLONUGW.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGOSABLONUGW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.KARGOSABLONUGW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.KARGOSABLONUGW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.KARGOSABLONUGW.Appearance.FocusedRow.Options.UseFont = True
        Me.KARGOSABLONUGW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.KARGOSABLONUGW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGOSABLONUGW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.KARGOSABLONUGW.Appearance.HeaderPanel.Options.UseFont = True
        Me.KARGOSABLONUGW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.KARGOSABLONUGW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.KARGOSABLONUGW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.KARGOSABLONUGW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.KARGOSABLONUGW.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        Me.KARGOSABLONUGW.Appearance.Row.BackColor2 = System.Drawing.Color.LightYellow
        Me.KARGOSABLONUGW.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KARGOSABLONUGW.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KARGOSABLONUGW.Appearance.Row.Options.UseBackColor = True
        Me.KARGOSABLONUGW.Appearance.Row.Options.UseBorderColor = True
        Me.KARGOSABLONUGW.Appearance.Row.Options.UseForeColor = True
        Me.KARGOSABLONUGW.Appearance.SelectedRow.BackColor = System.Drawing.Color.Maroon
        Me.KARGOSABLONUGW.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KARGOSABLONUGW.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KARGOSABLONUGW.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KARGOSABLONUGW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.KARGOSABLONUGW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.KARGOSABLONUGW.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.KARGOSABLONUGW.Appearance.SelectedRow.Options.UseFont = True
        Me.KARGOSABLONUGW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.KARGOSABLONUGW.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIND, Me.colSECENEKADI, Me.colSECENEKTIPI, Me.colZORUNLU})
        Me.KARGOSABLONUGW.GridControl = Me.KARGOSABLONUGD
        Me.KARGOSABLONUGW.GroupPanelText = "Gruplandırmak İstediğiniz Kolonu Buraya Sürükleyiniz.."
        Me.KARGOSABLONUGW.Name = "KARGOSABLONUGW"
        Me.KARGOSABLONUGW.OptionsBehavior.Editable = False
        Me.KARGOSABLONUGW.OptionsEditForm.ActionOnModifiedRowChange = CType(3, DevExpress.XtraGrid.Views.Grid.EditFormModifiedAction)
        Me.KARGOSABLONUGW.OptionsFilter.ShowAllTableValuesInFilterPopup = True
        Me.KARGOSABLONUGW.OptionsFilter.UseNewCustomFilterDialog = True
        Me.KARGOSABLONUGW.OptionsFind.ClearFindOnClose = False
        Me.KARGOSABLONUGW.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.KARGOSABLONUGW.OptionsFind.FindNullPrompt = "Aramak İstediğiniz Kriteri Yazınız.."
        Me.KARGOSABLONUGW.OptionsFind.SearchInPreview = True
        Me.KARGOSABLONUGW.OptionsFind.ShowClearButton = False
        Me.KARGOSABLONUGW.OptionsFind.ShowCloseButton = False
        Me.KARGOSABLONUGW.OptionsFind.ShowFindButton = False
        Me.KARGOSABLONUGW.OptionsHint.ShowFooterHints = False
        Me.KARGOSABLONUGW.OptionsLayout.Columns.AddNewColumns = False
        Me.KARGOSABLONUGW.OptionsLayout.Columns.RemoveOldColumns = False
        Me.KARGOSABLONUGW.OptionsMenu.EnableFooterMenu = False
        Me.KARGOSABLONUGW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.KARGOSABLONUGW.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.KARGOSABLONUGW.OptionsNavigation.AutoMoveRowFocus = False
        Me.KARGOSABLONUGW.OptionsPrint.PrintFooter = False
        Me.KARGOSABLONUGW.OptionsPrint.PrintGroupFooter = False
        Me.KARGOSABLONUGW.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.KARGOSABLONUGW.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.KARGOSABLONUGW.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.KARGOSABLONUGW.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.KARGOSABLONUGW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.KARGOSABLONUGW.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.KARGOSABLONUGW.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.KARGOSABLONUGW.OptionsView.ShowGroupPanel = False
        Me.KARGOSABLONUGW.OptionsView.ShowIndicator = False
        Me.KARGOSABLONUGW.OptionsView.WaitAnimationOptions = DevExpress.XtraEditors.WaitAnimationOptions.Panel
        '
        'colIND
        '
        Me.colIND.Caption = "IND"
        Me.colIND.FieldName = "IND"
        Me.colIND.Name = "colIND"
        '
        'colSECENEKADI
        '
        Me.colSECENEKADI.Caption = "SECENEKADI"
        Me.colSECENEKADI.FieldName = "SECENEKADI"
        Me.colSECENEKADI.Name = "colSECENEKADI"
        Me.colSECENEKADI.Visible = True
        Me.colSECENEKADI.VisibleIndex = 0
        Me.colSECENEKADI.Width = 150
        '
        'colSECENEKTIPI
        '
        Me.colSECENEKTIPI.Caption = "SECENEKTIPI"
        Me.colSECENEKTIPI.FieldName = "SECENEKTIPI"
        Me.colSECENEKTIPI.Name = "colSECENEKTIPI"
        Me.colSECENEKTIPI.Visible = True
        Me.colSECENEKTIPI.VisibleIndex = 1
        Me.colSECENEKTIPI.Width = 95
        '
        'colZORUNLU
        '
        Me.colZORUNLU.Caption = "ZORUNLU"
        Me.colZORUNLU.FieldName = "ZORUNLU"
        Me.colZORUNLU.Name = "colZORUNLU"
        Me.colZORUNLU.Visible = True
        Me.colZORUNLU.VisibleIndex = 2
        Me.colZORUNLU.Width = 72
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SimpleButton3)
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 247)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(323, 52)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(91, 12)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(83, 34)
        Me.SimpleButton3.TabIndex = 2
        Me.SimpleButton3.Text = "Sil"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(6, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(83, 34)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Yeni Ekle"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(235, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 34)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Kapat"
        '
        'frmStokSecenekTipiTanimlari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 311)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ETICARETADI)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStokSecenekTipiTanimlari"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stok Seçenek Tipi Tanımları"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.KARGOSABLONUGD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KARGOSABLONUGW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ETICARETADI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KARGOSABLONUGD As DevExpress.XtraGrid.GridControl
    Friend WithEvents KARGOSABLONUGW As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colIND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSECENEKADI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSECENEKTIPI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colZORUNLU As DevExpress.XtraGrid.Columns.GridColumn
End Class
