#Region "Imports"

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.ServiceModel
Imports DevExpress.Utils
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid


#End Region

Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Tasarım Kodları"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim colBIRIMIND As DevExpress.XtraGrid.Columns.GridColumn
        Dim colIND As DevExpress.XtraGrid.Columns.GridColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_frmStokBelge))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btnKAPAT = New System.Windows.Forms.Button()
        Me.FATURAGRIDCONTROL = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StokKartDetaylarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BirimleriİnceleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BirimFiyatDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TümSatırlarıSeçToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeçiliSatırlarıSilToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeçiliDeğeriYayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FATURAGRIDVIEW = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnStokSec = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colSTOKKODU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMALINCINSI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colACIKLAMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMIKTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtMiktar = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colBIRIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnBirimSec = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colISK1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISK3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBIRIMFIYAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTUTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPSIYON = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTESLIMTARIHI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMALFAZLASI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINDIRIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMASRAF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMASRAFKDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colALISFIYATI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGERCEKTOPLAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNETFIYAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBELGEIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTOKIND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSF1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSF2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSF3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMALIYET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBIRIMMIKTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colALTISKORAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colALTISKTUTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colENGERCEKTOPLAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDVTUTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKDVDAHILTUTAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SatirSec = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnPersonelSec = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.lblBelgeKilit = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAltIskTutar = New DevExpress.XtraEditors.TextEdit()
        Me.ALTISKTUTARRADIO = New System.Windows.Forms.RadioButton()
        Me.ALTISKORANRADIO = New System.Windows.Forms.RadioButton()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtToplamKalemIskOran = New DevExpress.XtraEditors.TextEdit()
        Me.txtToplamKalemIskTutar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAltMasraf = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAltIskOran = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGenelToplam = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtToplamKDV = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAraToplam = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtToplamIskonto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAnaToplam = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.TXT_ALTACIKLAMA = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIslemTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BELGETIPISTR = New System.Windows.Forms.Label()
        Me.txtVergiTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CARIISK3 = New System.Windows.Forms.Label()
        Me.CARIISK2 = New System.Windows.Forms.Label()
        Me.CARIISK1 = New System.Windows.Forms.Label()
        Me.FRMKAPAT = New DevExpress.XtraEditors.SimpleButton()
        Me.IND = New System.Windows.Forms.Label()
        Me.BARKODLBL = New System.Windows.Forms.Label()
        Me.txtKurORJ = New DevExpress.XtraEditors.TextEdit()
        Me.CARIIND = New System.Windows.Forms.Label()
        Me.txtIrsaliyeSeri = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBelgeSeri = New DevExpress.XtraEditors.TextEdit()
        Me.txtEvrakTipi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIrsaliyeTarihi = New DevExpress.XtraEditors.DateEdit()
        Me.txtBelgeTarihi = New DevExpress.XtraEditors.DateEdit()
        Me.txtKurEX = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOK3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtOK2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtOK1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtParaBirimi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPersonelAdi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtKasa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSube = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIrsaliyeNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtBelgeNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCariKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtCariAdi = New DevExpress.XtraEditors.TextEdit()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BelgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeKopyalaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeYazdırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DışarıAktarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İçeAlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖrnekŞablonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DosyaSeçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeAyarlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BelgeyiİptalEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İşlemlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CariDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StokDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TümSatırlarıSeçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeçiliSatırlarıSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeçiliDeğeriYayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiyatDeğiştirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiyatUygulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiyatUygulaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiyatUygulaToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlışFiyatıUygulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖdemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaturaKapatmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AraçlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HesapMakinesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.DövizKurlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltBelgelerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltBelgelerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.FaturalaştırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İrsaliyeleştirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiparişleştirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BilgiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KarZararAnaliziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FiyatAnaliziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvanterBilgisiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelgeKalemleriDüzenleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümüKaydetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EklentilerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.tmrBelgeYenile = New System.Windows.Forms.Timer(Me.components)
        Me.colTESLIMSARTI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTASIMASEKLI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtTeslimSarti = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.txtTasimaSekli = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        colBIRIMIND = New DevExpress.XtraGrid.Columns.GridColumn()
        colIND = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.FATURAGRIDCONTROL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FATURAGRIDVIEW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStokSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMiktar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBirimSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatirSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPersonelSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtAltIskTutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToplamKalemIskOran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToplamKalemIskTutar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltMasraf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAltIskOran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenelToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToplamKDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAraToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtToplamIskonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnaToplam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TXT_ALTACIKLAMA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVergiTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurORJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeSeri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeSeri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEvrakTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeTarihi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeTarihi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurEX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOK3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOK2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOK1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParaBirimi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPersonelAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSube.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIrsaliyeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBelgeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCariKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCariAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.txtTeslimSarti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTasimaSekli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colBIRIMIND
        '
        colBIRIMIND.FieldName = "BIRIMIND"
        colBIRIMIND.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colBIRIMIND.Name = "colBIRIMIND"
        colBIRIMIND.OptionsColumn.AllowEdit = False
        colBIRIMIND.OptionsColumn.AllowIncrementalSearch = False
        colBIRIMIND.OptionsColumn.ReadOnly = True
        colBIRIMIND.OptionsFilter.AllowAutoFilter = False
        colBIRIMIND.OptionsFilter.AllowFilter = False
        colBIRIMIND.OptionsFilter.ShowBlanksFilterItems = DevExpress.Utils.DefaultBoolean.[False]
        colBIRIMIND.Tag = ""
        colBIRIMIND.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colIND
        '
        colIND.FieldName = "IND"
        colIND.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        colIND.Name = "colIND"
        colIND.OptionsColumn.AllowEdit = False
        colIND.OptionsColumn.ReadOnly = True
        colIND.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Maroon
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl3.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl3.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl3.Controls.Add(Me.btnKAPAT)
        Me.GroupControl3.Controls.Add(Me.FATURAGRIDCONTROL)
        Me.GroupControl3.Controls.Add(Me.lblBelgeKilit)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl3.Location = New System.Drawing.Point(0, 155)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1008, 232)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Belge Kalemleri"
        '
        'btnKAPAT
        '
        Me.btnKAPAT.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnKAPAT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKAPAT.Location = New System.Drawing.Point(1014, -155)
        Me.btnKAPAT.Name = "btnKAPAT"
        Me.btnKAPAT.Size = New System.Drawing.Size(35, 21)
        Me.btnKAPAT.TabIndex = 99999
        Me.btnKAPAT.Text = "KAPAT"
        Me.btnKAPAT.UseVisualStyleBackColor = True
        '
        'FATURAGRIDCONTROL
        '
        Me.FATURAGRIDCONTROL.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FATURAGRIDCONTROL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FATURAGRIDCONTROL.EmbeddedNavigator.Buttons.EnabledAutoRepeat = False
        Me.FATURAGRIDCONTROL.Location = New System.Drawing.Point(0, 48)
        Me.FATURAGRIDCONTROL.MainView = Me.FATURAGRIDVIEW
        Me.FATURAGRIDCONTROL.Name = "FATURAGRIDCONTROL"
        Me.FATURAGRIDCONTROL.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.SatirSec, Me.btnPersonelSec, Me.btnStokSec, Me.txtMiktar, Me.btnBirimSec, Me.txtTeslimSarti, Me.txtTasimaSekli})
        Me.FATURAGRIDCONTROL.Size = New System.Drawing.Size(1008, 184)
        Me.FATURAGRIDCONTROL.TabIndex = 0
        Me.FATURAGRIDCONTROL.UseDisabledStatePainter = False
        Me.FATURAGRIDCONTROL.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.FATURAGRIDVIEW})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StokKartDetaylarıToolStripMenuItem, Me.BirimleriİnceleToolStripMenuItem, Me.BirimFiyatDüzenleToolStripMenuItem, Me.ToolStripSeparator4, Me.TümSatırlarıSeçToolStripMenuItem1, Me.SeçiliSatırlarıSilToolStripMenuItem1, Me.ToolStripSeparator7, Me.SeçiliDeğeriYayToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(241, 148)
        '
        'StokKartDetaylarıToolStripMenuItem
        '
        Me.StokKartDetaylarıToolStripMenuItem.Name = "StokKartDetaylarıToolStripMenuItem"
        Me.StokKartDetaylarıToolStripMenuItem.ShortcutKeyDisplayString = "[F4]"
        Me.StokKartDetaylarıToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.StokKartDetaylarıToolStripMenuItem.Text = "Stok Kart Detayları"
        '
        'BirimleriİnceleToolStripMenuItem
        '
        Me.BirimleriİnceleToolStripMenuItem.Name = "BirimleriİnceleToolStripMenuItem"
        Me.BirimleriİnceleToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.BirimleriİnceleToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BirimleriİnceleToolStripMenuItem.Text = "Birimleri İncele"
        '
        'BirimFiyatDüzenleToolStripMenuItem
        '
        Me.BirimFiyatDüzenleToolStripMenuItem.Name = "BirimFiyatDüzenleToolStripMenuItem"
        Me.BirimFiyatDüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+F]"
        Me.BirimFiyatDüzenleToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F
        Me.BirimFiyatDüzenleToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BirimFiyatDüzenleToolStripMenuItem.Text = "Birim Fiyat Düzenle"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(237, 6)
        '
        'TümSatırlarıSeçToolStripMenuItem1
        '
        Me.TümSatırlarıSeçToolStripMenuItem1.Name = "TümSatırlarıSeçToolStripMenuItem1"
        Me.TümSatırlarıSeçToolStripMenuItem1.ShortcutKeyDisplayString = "[Ctrl+A]"
        Me.TümSatırlarıSeçToolStripMenuItem1.Size = New System.Drawing.Size(240, 22)
        Me.TümSatırlarıSeçToolStripMenuItem1.Text = "Tüm Satırları Seç"
        '
        'SeçiliSatırlarıSilToolStripMenuItem1
        '
        Me.SeçiliSatırlarıSilToolStripMenuItem1.Name = "SeçiliSatırlarıSilToolStripMenuItem1"
        Me.SeçiliSatırlarıSilToolStripMenuItem1.ShortcutKeyDisplayString = "[Ctrl+Del]"
        Me.SeçiliSatırlarıSilToolStripMenuItem1.Size = New System.Drawing.Size(240, 22)
        Me.SeçiliSatırlarıSilToolStripMenuItem1.Text = "Seçili Satır(ları) Sil"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(237, 6)
        '
        'SeçiliDeğeriYayToolStripMenuItem1
        '
        Me.SeçiliDeğeriYayToolStripMenuItem1.Name = "SeçiliDeğeriYayToolStripMenuItem1"
        Me.SeçiliDeğeriYayToolStripMenuItem1.ShortcutKeyDisplayString = "[Ctrl+Shift+Y]"
        Me.SeçiliDeğeriYayToolStripMenuItem1.Size = New System.Drawing.Size(240, 22)
        Me.SeçiliDeğeriYayToolStripMenuItem1.Text = "Seçili Değeri Yay"
        '
        'FATURAGRIDVIEW
        '
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(232, 228, 220)
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(232, 228, 220)
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(238, 235, 230)
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(232, 228, 220)
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.Empty.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.FATURAGRIDVIEW.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.FATURAGRIDVIEW.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.FATURAGRIDVIEW.Appearance.EvenRow.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.EvenRow.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(118, 170, 225)
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(28, 80, 135)
        Me.FATURAGRIDVIEW.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.FATURAGRIDVIEW.Appearance.FilterPanel.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.FilterPanel.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(58, 58, 58)
        Me.FATURAGRIDVIEW.Appearance.FixedLine.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.FocusedCell.BackColor = System.Drawing.Color.Tan
        Me.FATURAGRIDVIEW.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FATURAGRIDVIEW.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Maroon
        Me.FATURAGRIDVIEW.Appearance.FocusedCell.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.FocusedCell.Options.UseFont = True
        Me.FATURAGRIDVIEW.Appearance.FocusedCell.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.LemonChiffon
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.BorderColor = System.Drawing.Color.Khaki
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Maroon
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.FocusedRow.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.FATURAGRIDVIEW.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.FATURAGRIDVIEW.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Maroon
        Me.FATURAGRIDVIEW.Appearance.FooterPanel.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.FooterPanel.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.FATURAGRIDVIEW.Appearance.GroupButton.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupButton.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupButton.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(222, 218, 210)
        Me.FATURAGRIDVIEW.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(222, 218, 210)
        Me.FATURAGRIDVIEW.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.FATURAGRIDVIEW.Appearance.GroupFooter.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupFooter.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(58, 110, 165)
        Me.FATURAGRIDVIEW.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FATURAGRIDVIEW.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.GroupPanel.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupPanel.Options.UseFont = True
        Me.FATURAGRIDVIEW.Appearance.GroupPanel.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.FATURAGRIDVIEW.Appearance.GroupRow.ForeColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.GroupRow.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.GroupRow.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.Options.UseFont = True
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FATURAGRIDVIEW.Appearance.HeaderPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.FATURAGRIDVIEW.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.FATURAGRIDVIEW.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.HorzLine.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.FATURAGRIDVIEW.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.FATURAGRIDVIEW.Appearance.OddRow.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.OddRow.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(10, 36, 106)
        Me.FATURAGRIDVIEW.Appearance.Preview.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.Preview.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.Row.BorderColor = System.Drawing.Color.Silver
        Me.FATURAGRIDVIEW.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.FATURAGRIDVIEW.Appearance.Row.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.Row.Options.UseBorderColor = True
        Me.FATURAGRIDVIEW.Appearance.Row.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(232, 228, 220)
        Me.FATURAGRIDVIEW.Appearance.RowSeparator.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(0, 64, 0)
        Me.FATURAGRIDVIEW.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.FATURAGRIDVIEW.Appearance.SelectedRow.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.Appearance.SelectedRow.Options.UseForeColor = True
        Me.FATURAGRIDVIEW.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(212, 208, 200)
        Me.FATURAGRIDVIEW.Appearance.VertLine.Options.UseBackColor = True
        Me.FATURAGRIDVIEW.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FATURAGRIDVIEW.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBARKOD, Me.colSTOKKODU, Me.colMALINCINSI, Me.colACIKLAMA, Me.colKDV, Me.colMIKTAR, Me.colBIRIM, Me.colISK1, Me.colISK2, Me.colISK3, Me.colBIRIMFIYAT, Me.colTUTAR, Me.colOPSIYON, Me.colTESLIMTARIHI, Me.colMALFAZLASI, Me.colINDIRIM, Me.colMASRAF, Me.colMASRAFKDV, Me.colALISFIYATI, Me.colGERCEKTOPLAM, Me.colNETFIYAT, Me.colBELGEIND, Me.colSTOKIND, colBIRIMIND, colIND, Me.colSF1, Me.colSF2, Me.colSF3, Me.colMALIYET, Me.colBIRIMMIKTAR, Me.colALTISKORAN, Me.colALTISKTUTAR, Me.colENGERCEKTOPLAM, Me.colKDVTUTAR, Me.colKDVDAHILTUTAR, Me.colTESLIMSARTI, Me.colTASIMASEKLI})
        Me.FATURAGRIDVIEW.FixedLineWidth = 1
        Me.FATURAGRIDVIEW.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.FATURAGRIDVIEW.GridControl = Me.FATURAGRIDCONTROL
        Me.FATURAGRIDVIEW.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "STOKIND", Me.colBARKOD, "{0:n0} Satır"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MIKTAR", Me.colMIKTAR, "{0:n2} Ürün")})
        Me.FATURAGRIDVIEW.Name = "FATURAGRIDVIEW"
        Me.FATURAGRIDVIEW.NewItemRowText = "Yeni Satır Ekle"
        Me.FATURAGRIDVIEW.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.FATURAGRIDVIEW.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.FATURAGRIDVIEW.OptionsCustomization.AllowFilter = False
        Me.FATURAGRIDVIEW.OptionsCustomization.AllowSort = False
        Me.FATURAGRIDVIEW.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.FATURAGRIDVIEW.OptionsDetail.EnableMasterViewMode = False
        Me.FATURAGRIDVIEW.OptionsEditForm.BindingMode = DevExpress.XtraGrid.Views.Grid.EditFormBindingMode.Direct
        Me.FATURAGRIDVIEW.OptionsEditForm.EditFormColumnCount = 0
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowOnDoubleClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowOnEnterKey = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowOnF2Key = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsEditForm.ShowUpdateCancelPanel = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsFilter.AllowFilterEditor = False
        Me.FATURAGRIDVIEW.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.FATURAGRIDVIEW.OptionsFilter.FilterEditorUseMenuForOperandsAndOperators = False
        Me.FATURAGRIDVIEW.OptionsFind.FindNullPrompt = "Fatura Kalemi Ara..."
        Me.FATURAGRIDVIEW.OptionsFind.HighlightFindResults = False
        Me.FATURAGRIDVIEW.OptionsFind.SearchInPreview = True
        Me.FATURAGRIDVIEW.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FATURAGRIDVIEW.OptionsMenu.EnableColumnMenu = False
        Me.FATURAGRIDVIEW.OptionsMenu.EnableFooterMenu = False
        Me.FATURAGRIDVIEW.OptionsMenu.EnableGroupPanelMenu = False
        Me.FATURAGRIDVIEW.OptionsMenu.ShowAddNewSummaryItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsMenu.ShowAutoFilterRowItem = False
        Me.FATURAGRIDVIEW.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.FATURAGRIDVIEW.OptionsNavigation.UseOfficePageNavigation = False
        Me.FATURAGRIDVIEW.OptionsNavigation.UseTabKey = False
        Me.FATURAGRIDVIEW.OptionsSelection.CheckBoxSelectorColumnWidth = 25
        Me.FATURAGRIDVIEW.OptionsSelection.InvertSelection = True
        Me.FATURAGRIDVIEW.OptionsSelection.MultiSelect = True
        Me.FATURAGRIDVIEW.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.FATURAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.OptionsSelection.ShowCheckBoxSelectorInPrintExport = DevExpress.Utils.DefaultBoolean.[False]
        Me.FATURAGRIDVIEW.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateFocusedItem
        Me.FATURAGRIDVIEW.OptionsView.AutoCalcPreviewLineCount = True
        Me.FATURAGRIDVIEW.OptionsView.EnableAppearanceEvenRow = True
        Me.FATURAGRIDVIEW.OptionsView.EnableAppearanceOddRow = True
        Me.FATURAGRIDVIEW.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.FATURAGRIDVIEW.OptionsView.ShowFooter = True
        Me.FATURAGRIDVIEW.OptionsView.ShowGroupPanel = False
        Me.FATURAGRIDVIEW.OptionsView.ShowIndicator = False
        Me.FATURAGRIDVIEW.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.FATURAGRIDVIEW.PaintStyleName = "Web"
        '
        'colBARKOD
        '
        Me.colBARKOD.ColumnEdit = Me.btnStokSec
        Me.colBARKOD.FieldName = "BARKOD"
        Me.colBARKOD.Name = "colBARKOD"
        Me.colBARKOD.OptionsColumn.ShowInCustomizationForm = False
        Me.colBARKOD.OptionsColumn.ShowInExpressionEditor = False
        Me.colBARKOD.Visible = True
        Me.colBARKOD.VisibleIndex = 1
        Me.colBARKOD.Width = 80
        '
        'btnStokSec
        '
        Me.btnStokSec.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnStokSec.AutoHeight = False
        Me.btnStokSec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStokSec.Name = "btnStokSec"
        '
        'colSTOKKODU
        '
        Me.colSTOKKODU.ColumnEdit = Me.btnStokSec
        Me.colSTOKKODU.FieldName = "STOKKODU"
        Me.colSTOKKODU.Name = "colSTOKKODU"
        Me.colSTOKKODU.OptionsColumn.ShowInCustomizationForm = False
        Me.colSTOKKODU.OptionsColumn.ShowInExpressionEditor = False
        Me.colSTOKKODU.Visible = True
        Me.colSTOKKODU.VisibleIndex = 2
        Me.colSTOKKODU.Width = 80
        '
        'colMALINCINSI
        '
        Me.colMALINCINSI.ColumnEdit = Me.btnStokSec
        Me.colMALINCINSI.FieldName = "MALINCINSI"
        Me.colMALINCINSI.Name = "colMALINCINSI"
        Me.colMALINCINSI.OptionsColumn.ShowInCustomizationForm = False
        Me.colMALINCINSI.OptionsColumn.ShowInExpressionEditor = False
        Me.colMALINCINSI.Visible = True
        Me.colMALINCINSI.VisibleIndex = 3
        Me.colMALINCINSI.Width = 215
        '
        'colACIKLAMA
        '
        Me.colACIKLAMA.FieldName = "ACIKLAMA"
        Me.colACIKLAMA.Name = "colACIKLAMA"
        Me.colACIKLAMA.Visible = True
        Me.colACIKLAMA.VisibleIndex = 4
        Me.colACIKLAMA.Width = 78
        '
        'colKDV
        '
        Me.colKDV.DisplayFormat.FormatString = "n2"
        Me.colKDV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKDV.FieldName = "KDV"
        Me.colKDV.GroupFormat.FormatString = "n2"
        Me.colKDV.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKDV.Name = "colKDV"
        Me.colKDV.Visible = True
        Me.colKDV.VisibleIndex = 10
        Me.colKDV.Width = 41
        '
        'colMIKTAR
        '
        Me.colMIKTAR.ColumnEdit = Me.txtMiktar
        Me.colMIKTAR.DisplayFormat.FormatString = "n"
        Me.colMIKTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMIKTAR.FieldName = "MIKTAR"
        Me.colMIKTAR.GroupFormat.FormatString = "n"
        Me.colMIKTAR.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMIKTAR.Name = "colMIKTAR"
        Me.colMIKTAR.Visible = True
        Me.colMIKTAR.VisibleIndex = 5
        Me.colMIKTAR.Width = 72
        '
        'txtMiktar
        '
        Me.txtMiktar.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtMiktar.AutoHeight = False
        Me.txtMiktar.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMiktar.DisplayFormat.FormatString = "n2"
        Me.txtMiktar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMiktar.EditFormat.FormatString = "n2"
        Me.txtMiktar.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtMiktar.Name = "txtMiktar"
        '
        'colBIRIM
        '
        Me.colBIRIM.ColumnEdit = Me.btnBirimSec
        Me.colBIRIM.FieldName = "BIRIM"
        Me.colBIRIM.Name = "colBIRIM"
        Me.colBIRIM.OptionsColumn.ReadOnly = True
        Me.colBIRIM.Visible = True
        Me.colBIRIM.VisibleIndex = 6
        Me.colBIRIM.Width = 55
        '
        'btnBirimSec
        '
        Me.btnBirimSec.AutoHeight = False
        Me.btnBirimSec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnBirimSec.Name = "btnBirimSec"
        Me.btnBirimSec.ReadOnly = True
        '
        'colISK1
        '
        Me.colISK1.DisplayFormat.FormatString = "n2"
        Me.colISK1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colISK1.FieldName = "ISK1"
        Me.colISK1.GroupFormat.FormatString = "n2"
        Me.colISK1.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colISK1.Name = "colISK1"
        Me.colISK1.Visible = True
        Me.colISK1.VisibleIndex = 7
        Me.colISK1.Width = 43
        '
        'colISK2
        '
        Me.colISK2.DisplayFormat.FormatString = "n2"
        Me.colISK2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colISK2.FieldName = "ISK2"
        Me.colISK2.GroupFormat.FormatString = "n2"
        Me.colISK2.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colISK2.Name = "colISK2"
        Me.colISK2.Visible = True
        Me.colISK2.VisibleIndex = 8
        Me.colISK2.Width = 44
        '
        'colISK3
        '
        Me.colISK3.DisplayFormat.FormatString = "n2"
        Me.colISK3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colISK3.FieldName = "ISK3"
        Me.colISK3.GroupFormat.FormatString = "n2"
        Me.colISK3.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colISK3.Name = "colISK3"
        Me.colISK3.Visible = True
        Me.colISK3.VisibleIndex = 9
        Me.colISK3.Width = 44
        '
        'colBIRIMFIYAT
        '
        Me.colBIRIMFIYAT.DisplayFormat.FormatString = "n2"
        Me.colBIRIMFIYAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIRIMFIYAT.FieldName = "BIRIMFIYAT"
        Me.colBIRIMFIYAT.GroupFormat.FormatString = "n2"
        Me.colBIRIMFIYAT.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBIRIMFIYAT.Name = "colBIRIMFIYAT"
        Me.colBIRIMFIYAT.Visible = True
        Me.colBIRIMFIYAT.VisibleIndex = 11
        Me.colBIRIMFIYAT.Width = 94
        '
        'colTUTAR
        '
        Me.colTUTAR.Caption = "TUTAR"
        Me.colTUTAR.DisplayFormat.FormatString = "n2"
        Me.colTUTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTUTAR.FieldName = "TUTAR"
        Me.colTUTAR.GroupFormat.FormatString = "n2"
        Me.colTUTAR.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTUTAR.Name = "colTUTAR"
        Me.colTUTAR.OptionsColumn.ReadOnly = True
        Me.colTUTAR.Visible = True
        Me.colTUTAR.VisibleIndex = 12
        Me.colTUTAR.Width = 135
        '
        'colOPSIYON
        '
        Me.colOPSIYON.FieldName = "OPSIYON"
        Me.colOPSIYON.Name = "colOPSIYON"
        '
        'colTESLIMTARIHI
        '
        Me.colTESLIMTARIHI.Caption = "TESLIMTARIHI"
        Me.colTESLIMTARIHI.FieldName = "TESLIMTARIHI"
        Me.colTESLIMTARIHI.Name = "colTESLIMTARIHI"
        '
        'colMALFAZLASI
        '
        Me.colMALFAZLASI.FieldName = "MALFAZLASI"
        Me.colMALFAZLASI.Name = "colMALFAZLASI"
        '
        'colINDIRIM
        '
        Me.colINDIRIM.FieldName = "INDIRIM"
        Me.colINDIRIM.Name = "colINDIRIM"
        '
        'colMASRAF
        '
        Me.colMASRAF.DisplayFormat.FormatString = "n2"
        Me.colMASRAF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMASRAF.FieldName = "MASRAF"
        Me.colMASRAF.GroupFormat.FormatString = "n2"
        Me.colMASRAF.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMASRAF.Name = "colMASRAF"
        '
        'colMASRAFKDV
        '
        Me.colMASRAFKDV.FieldName = "MASRAFKDV"
        Me.colMASRAFKDV.Name = "colMASRAFKDV"
        '
        'colALISFIYATI
        '
        Me.colALISFIYATI.DisplayFormat.FormatString = "n2"
        Me.colALISFIYATI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colALISFIYATI.FieldName = "ALISFIYATI"
        Me.colALISFIYATI.GroupFormat.FormatString = "n2"
        Me.colALISFIYATI.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colALISFIYATI.Name = "colALISFIYATI"
        Me.colALISFIYATI.OptionsColumn.ReadOnly = True
        '
        'colGERCEKTOPLAM
        '
        Me.colGERCEKTOPLAM.DisplayFormat.FormatString = "n2"
        Me.colGERCEKTOPLAM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGERCEKTOPLAM.FieldName = "GERCEKTOPLAM"
        Me.colGERCEKTOPLAM.GroupFormat.FormatString = "n2"
        Me.colGERCEKTOPLAM.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGERCEKTOPLAM.Name = "colGERCEKTOPLAM"
        '
        'colNETFIYAT
        '
        Me.colNETFIYAT.DisplayFormat.FormatString = "n2"
        Me.colNETFIYAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETFIYAT.FieldName = "NETFIYAT"
        Me.colNETFIYAT.GroupFormat.FormatString = "n2"
        Me.colNETFIYAT.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETFIYAT.Name = "colNETFIYAT"
        Me.colNETFIYAT.OptionsColumn.ReadOnly = True
        '
        'colBELGEIND
        '
        Me.colBELGEIND.FieldName = "BELGEIND"
        Me.colBELGEIND.Name = "colBELGEIND"
        Me.colBELGEIND.OptionsColumn.AllowEdit = False
        Me.colBELGEIND.OptionsColumn.ReadOnly = True
        '
        'colSTOKIND
        '
        Me.colSTOKIND.FieldName = "STOKIND"
        Me.colSTOKIND.Name = "colSTOKIND"
        Me.colSTOKIND.OptionsColumn.AllowEdit = False
        Me.colSTOKIND.OptionsColumn.ReadOnly = True
        Me.colSTOKIND.OptionsEditForm.StartNewRow = True
        '
        'colSF1
        '
        Me.colSF1.Caption = "SF1"
        Me.colSF1.FieldName = "SF1"
        Me.colSF1.Name = "colSF1"
        Me.colSF1.OptionsColumn.ReadOnly = True
        '
        'colSF2
        '
        Me.colSF2.Caption = "SF2"
        Me.colSF2.FieldName = "SF2"
        Me.colSF2.Name = "colSF2"
        Me.colSF2.OptionsColumn.ReadOnly = True
        '
        'colSF3
        '
        Me.colSF3.Caption = "SF3"
        Me.colSF3.FieldName = "SF3"
        Me.colSF3.Name = "colSF3"
        Me.colSF3.OptionsColumn.ReadOnly = True
        '
        'colMALIYET
        '
        Me.colMALIYET.Caption = "MALIYET"
        Me.colMALIYET.FieldName = "MALIYET"
        Me.colMALIYET.Name = "colMALIYET"
        Me.colMALIYET.OptionsColumn.ReadOnly = True
        '
        'colBIRIMMIKTAR
        '
        Me.colBIRIMMIKTAR.Caption = "BIRIMMIKTAR"
        Me.colBIRIMMIKTAR.FieldName = "BIRIMMIKTAR"
        Me.colBIRIMMIKTAR.Name = "colBIRIMMIKTAR"
        Me.colBIRIMMIKTAR.OptionsColumn.ReadOnly = True
        '
        'colALTISKORAN
        '
        Me.colALTISKORAN.Caption = "ALTISKORAN"
        Me.colALTISKORAN.DisplayFormat.FormatString = "n2"
        Me.colALTISKORAN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colALTISKORAN.FieldName = "ALTISKORAN"
        Me.colALTISKORAN.Name = "colALTISKORAN"
        Me.colALTISKORAN.OptionsColumn.ReadOnly = True
        '
        'colALTISKTUTAR
        '
        Me.colALTISKTUTAR.Caption = "ALTISKTUTAR"
        Me.colALTISKTUTAR.DisplayFormat.FormatString = "n2"
        Me.colALTISKTUTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colALTISKTUTAR.FieldName = "ALTISKTUTAR"
        Me.colALTISKTUTAR.Name = "colALTISKTUTAR"
        Me.colALTISKTUTAR.OptionsColumn.ReadOnly = True
        '
        'colENGERCEKTOPLAM
        '
        Me.colENGERCEKTOPLAM.Caption = "ENGERCEKTOPLAM"
        Me.colENGERCEKTOPLAM.DisplayFormat.FormatString = "n2"
        Me.colENGERCEKTOPLAM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colENGERCEKTOPLAM.FieldName = "ENGERCEKTOPLAM"
        Me.colENGERCEKTOPLAM.Name = "colENGERCEKTOPLAM"
        Me.colENGERCEKTOPLAM.OptionsColumn.ReadOnly = True
        '
        'colKDVTUTAR
        '
        Me.colKDVTUTAR.Caption = "KDVTUTAR"
        Me.colKDVTUTAR.DisplayFormat.FormatString = "n2"
        Me.colKDVTUTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKDVTUTAR.FieldName = "KDVTUTAR"
        Me.colKDVTUTAR.Name = "colKDVTUTAR"
        Me.colKDVTUTAR.OptionsColumn.ReadOnly = True
        '
        'colKDVDAHILTUTAR
        '
        Me.colKDVDAHILTUTAR.Caption = "KDVDAHILTUTAR"
        Me.colKDVDAHILTUTAR.DisplayFormat.FormatString = "n2"
        Me.colKDVDAHILTUTAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKDVDAHILTUTAR.FieldName = "KDVDAHILTUTAR"
        Me.colKDVDAHILTUTAR.Name = "colKDVDAHILTUTAR"
        Me.colKDVDAHILTUTAR.OptionsColumn.ReadOnly = True
        '
        'SatirSec
        '
        Me.SatirSec.AutoHeight = False
        Me.SatirSec.Caption = "SEC"
        Me.SatirSec.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style2
        Me.SatirSec.DisplayValueChecked = "Secildi"
        Me.SatirSec.DisplayValueGrayed = "Belirsiz"
        Me.SatirSec.DisplayValueUnchecked = "Secilmedi"
        Me.SatirSec.Name = "SatirSec"
        Me.SatirSec.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        '
        'btnPersonelSec
        '
        Me.btnPersonelSec.AutoHeight = False
        Me.btnPersonelSec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.btnPersonelSec.Name = "btnPersonelSec"
        '
        'lblBelgeKilit
        '
        Me.lblBelgeKilit.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.lblBelgeKilit.Appearance.BackColor2 = System.Drawing.Color.OrangeRed
        Me.lblBelgeKilit.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.lblBelgeKilit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBelgeKilit.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblBelgeKilit.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.lblBelgeKilit.Appearance.Image = CType(resources.GetObject("lblBelgeKilit.Appearance.Image"), System.Drawing.Image)
        Me.lblBelgeKilit.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBelgeKilit.Appearance.Options.UseBackColor = True
        Me.lblBelgeKilit.Appearance.Options.UseBorderColor = True
        Me.lblBelgeKilit.Appearance.Options.UseFont = True
        Me.lblBelgeKilit.Appearance.Options.UseForeColor = True
        Me.lblBelgeKilit.Appearance.Options.UseImage = True
        Me.lblBelgeKilit.Appearance.Options.UseImageAlign = True
        Me.lblBelgeKilit.Appearance.Options.UseTextOptions = True
        Me.lblBelgeKilit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBelgeKilit.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblBelgeKilit.AppearanceDisabled.BackColor = System.Drawing.Color.Crimson
        Me.lblBelgeKilit.AppearanceDisabled.BackColor2 = System.Drawing.Color.OrangeRed
        Me.lblBelgeKilit.AppearanceDisabled.BorderColor = System.Drawing.Color.DimGray
        Me.lblBelgeKilit.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBelgeKilit.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.lblBelgeKilit.AppearanceDisabled.Image = CType(resources.GetObject("lblBelgeKilit.AppearanceDisabled.Image"), System.Drawing.Image)
        Me.lblBelgeKilit.AppearanceDisabled.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBelgeKilit.AppearanceDisabled.Options.UseBackColor = True
        Me.lblBelgeKilit.AppearanceDisabled.Options.UseBorderColor = True
        Me.lblBelgeKilit.AppearanceDisabled.Options.UseFont = True
        Me.lblBelgeKilit.AppearanceDisabled.Options.UseForeColor = True
        Me.lblBelgeKilit.AppearanceDisabled.Options.UseImage = True
        Me.lblBelgeKilit.AppearanceDisabled.Options.UseImageAlign = True
        Me.lblBelgeKilit.AppearanceDisabled.Options.UseTextOptions = True
        Me.lblBelgeKilit.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBelgeKilit.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblBelgeKilit.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.lblBelgeKilit.AppearanceHovered.BackColor2 = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.lblBelgeKilit.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblBelgeKilit.AppearanceHovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.lblBelgeKilit.AppearanceHovered.Options.UseBackColor = True
        Me.lblBelgeKilit.AppearanceHovered.Options.UseFont = True
        Me.lblBelgeKilit.AppearancePressed.BackColor = System.Drawing.Color.Green
        Me.lblBelgeKilit.AppearancePressed.BackColor2 = System.Drawing.Color.FromArgb(0, 64, 0)
        Me.lblBelgeKilit.AppearancePressed.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.lblBelgeKilit.AppearancePressed.Options.UseBackColor = True
        Me.lblBelgeKilit.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBelgeKilit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBelgeKilit.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblBelgeKilit.Location = New System.Drawing.Point(0, 19)
        Me.lblBelgeKilit.Name = "lblBelgeKilit"
        Me.lblBelgeKilit.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblBelgeKilit.Size = New System.Drawing.Size(1008, 29)
        ToolTipTitleItem1.Appearance.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipTitleItem1.Text = "Bilgilendirme"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Bağlantılı Belgeleri Görmek İçin Üst Menüden Belge Takip Bölümünden Bağlantılı Belgeleri Görebilirsiniz.."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.lblBelgeKilit.SuperTip = SuperToolTip1
        Me.lblBelgeKilit.TabIndex = 1002
        Me.lblBelgeKilit.Text = "Belge Kilitlidir. Değişiklik yapabilmek için önce bağlantılı belge(leri) iptal etmelisiniz!"
        Me.lblBelgeKilit.Visible = False
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Maroon
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl2.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl2.Controls.Add(Me.txtAltIskTutar)
        Me.GroupControl2.Controls.Add(Me.ALTISKTUTARRADIO)
        Me.GroupControl2.Controls.Add(Me.ALTISKORANRADIO)
        Me.GroupControl2.Controls.Add(Me.LabelControl27)
        Me.GroupControl2.Controls.Add(Me.LabelControl30)
        Me.GroupControl2.Controls.Add(Me.txtToplamKalemIskOran)
        Me.GroupControl2.Controls.Add(Me.txtToplamKalemIskTutar)
        Me.GroupControl2.Controls.Add(Me.LabelControl23)
        Me.GroupControl2.Controls.Add(Me.txtAltMasraf)
        Me.GroupControl2.Controls.Add(Me.LabelControl22)
        Me.GroupControl2.Controls.Add(Me.txtAltIskOran)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.txtGenelToplam)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.txtToplamKDV)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.txtAraToplam)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.TxtToplamIskonto)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.txtAnaToplam)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl2.Location = New System.Drawing.Point(0, 387)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1008, 152)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Belge Alt Bilgiler"
        '
        'txtAltIskTutar
        '
        Me.txtAltIskTutar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAltIskTutar.EditValue = "0,00"
        Me.txtAltIskTutar.Location = New System.Drawing.Point(637, 94)
        Me.txtAltIskTutar.Name = "txtAltIskTutar"
        Me.txtAltIskTutar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAltIskTutar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAltIskTutar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAltIskTutar.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtAltIskTutar.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAltIskTutar.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtAltIskTutar.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAltIskTutar.Properties.DisplayFormat.FormatString = "n2"
        Me.txtAltIskTutar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAltIskTutar.Properties.EditFormat.FormatString = "n2"
        Me.txtAltIskTutar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAltIskTutar.Properties.Mask.EditMask = "n2"
        Me.txtAltIskTutar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAltIskTutar.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAltIskTutar.Size = New System.Drawing.Size(61, 20)
        Me.txtAltIskTutar.TabIndex = 22
        '
        'ALTISKTUTARRADIO
        '
        Me.ALTISKTUTARRADIO.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ALTISKTUTARRADIO.AutoSize = True
        Me.ALTISKTUTARRADIO.Location = New System.Drawing.Point(519, 98)
        Me.ALTISKTUTARRADIO.Name = "ALTISKTUTARRADIO"
        Me.ALTISKTUTARRADIO.Size = New System.Drawing.Size(14, 13)
        Me.ALTISKTUTARRADIO.TabIndex = 66
        Me.ALTISKTUTARRADIO.TabStop = True
        Me.ALTISKTUTARRADIO.UseVisualStyleBackColor = True
        Me.ALTISKTUTARRADIO.Visible = False
        '
        'ALTISKORANRADIO
        '
        Me.ALTISKORANRADIO.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ALTISKORANRADIO.AutoSize = True
        Me.ALTISKORANRADIO.Location = New System.Drawing.Point(701, 98)
        Me.ALTISKORANRADIO.Name = "ALTISKORANRADIO"
        Me.ALTISKORANRADIO.Size = New System.Drawing.Size(14, 13)
        Me.ALTISKORANRADIO.TabIndex = 65
        Me.ALTISKORANRADIO.TabStop = True
        Me.ALTISKORANRADIO.UseVisualStyleBackColor = True
        Me.ALTISKORANRADIO.Visible = False
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl27.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl27.Appearance.Options.UseBackColor = True
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl27.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl27.Location = New System.Drawing.Point(697, 116)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(40, 21)
        Me.LabelControl27.TabIndex = 60
        Me.LabelControl27.Text = "% :"
        '
        'LabelControl30
        '
        Me.LabelControl30.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl30.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl30.Appearance.Options.UseBackColor = True
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl30.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl30.Location = New System.Drawing.Point(697, 94)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(40, 21)
        Me.LabelControl30.TabIndex = 57
        Me.LabelControl30.Text = "% :"
        '
        'txtToplamKalemIskOran
        '
        Me.txtToplamKalemIskOran.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtToplamKalemIskOran.Cursor = System.Windows.Forms.Cursors.No
        Me.txtToplamKalemIskOran.EditValue = "0,00"
        Me.txtToplamKalemIskOran.Location = New System.Drawing.Point(738, 116)
        Me.txtToplamKalemIskOran.Name = "txtToplamKalemIskOran"
        Me.txtToplamKalemIskOran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtToplamKalemIskOran.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtToplamKalemIskOran.Properties.Appearance.Options.UseFont = True
        Me.txtToplamKalemIskOran.Properties.Appearance.Options.UseForeColor = True
        Me.txtToplamKalemIskOran.Properties.Appearance.Options.UseTextOptions = True
        Me.txtToplamKalemIskOran.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtToplamKalemIskOran.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtToplamKalemIskOran.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtToplamKalemIskOran.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtToplamKalemIskOran.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtToplamKalemIskOran.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtToplamKalemIskOran.Properties.ReadOnly = True
        Me.txtToplamKalemIskOran.Size = New System.Drawing.Size(44, 20)
        Me.txtToplamKalemIskOran.TabIndex = 56
        '
        'txtToplamKalemIskTutar
        '
        Me.txtToplamKalemIskTutar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtToplamKalemIskTutar.Cursor = System.Windows.Forms.Cursors.No
        Me.txtToplamKalemIskTutar.EditValue = "0,00"
        Me.txtToplamKalemIskTutar.Location = New System.Drawing.Point(637, 116)
        Me.txtToplamKalemIskTutar.Name = "txtToplamKalemIskTutar"
        Me.txtToplamKalemIskTutar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtToplamKalemIskTutar.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtToplamKalemIskTutar.Properties.Appearance.Options.UseFont = True
        Me.txtToplamKalemIskTutar.Properties.Appearance.Options.UseForeColor = True
        Me.txtToplamKalemIskTutar.Properties.Appearance.Options.UseTextOptions = True
        Me.txtToplamKalemIskTutar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtToplamKalemIskTutar.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtToplamKalemIskTutar.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtToplamKalemIskTutar.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtToplamKalemIskTutar.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtToplamKalemIskTutar.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtToplamKalemIskTutar.Properties.ReadOnly = True
        Me.txtToplamKalemIskTutar.Size = New System.Drawing.Size(61, 20)
        Me.txtToplamKalemIskTutar.TabIndex = 54
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl23.Appearance.Options.UseBackColor = True
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl23.Location = New System.Drawing.Point(514, 116)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(122, 21)
        Me.LabelControl23.TabIndex = 53
        Me.LabelControl23.Text = "Toplam Kalem İskonto :"
        '
        'txtAltMasraf
        '
        Me.txtAltMasraf.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAltMasraf.Cursor = System.Windows.Forms.Cursors.No
        Me.txtAltMasraf.EditValue = "0,00"
        Me.txtAltMasraf.Location = New System.Drawing.Point(637, 72)
        Me.txtAltMasraf.Name = "txtAltMasraf"
        Me.txtAltMasraf.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAltMasraf.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtAltMasraf.Properties.Appearance.Options.UseFont = True
        Me.txtAltMasraf.Properties.Appearance.Options.UseForeColor = True
        Me.txtAltMasraf.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAltMasraf.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAltMasraf.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAltMasraf.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtAltMasraf.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAltMasraf.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtAltMasraf.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAltMasraf.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAltMasraf.Properties.ReadOnly = True
        Me.txtAltMasraf.Size = New System.Drawing.Size(145, 20)
        Me.txtAltMasraf.TabIndex = 50
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl22.Appearance.Options.UseBackColor = True
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl22.Location = New System.Drawing.Point(514, 72)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(122, 21)
        Me.LabelControl22.TabIndex = 49
        Me.LabelControl22.Text = "Masraf :"
        '
        'txtAltIskOran
        '
        Me.txtAltIskOran.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAltIskOran.EditValue = "0,00"
        Me.txtAltIskOran.Location = New System.Drawing.Point(738, 94)
        Me.txtAltIskOran.Name = "txtAltIskOran"
        Me.txtAltIskOran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAltIskOran.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtAltIskOran.Properties.Appearance.Options.UseFont = True
        Me.txtAltIskOran.Properties.Appearance.Options.UseForeColor = True
        Me.txtAltIskOran.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAltIskOran.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAltIskOran.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAltIskOran.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtAltIskOran.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAltIskOran.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtAltIskOran.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAltIskOran.Properties.DisplayFormat.FormatString = "n2"
        Me.txtAltIskOran.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAltIskOran.Properties.Mask.EditMask = "n2"
        Me.txtAltIskOran.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAltIskOran.Properties.ReadOnly = True
        Me.txtAltIskOran.Size = New System.Drawing.Size(44, 20)
        Me.txtAltIskOran.TabIndex = 23
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl20.Location = New System.Drawing.Point(514, 94)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(122, 21)
        Me.LabelControl20.TabIndex = 43
        Me.LabelControl20.Text = "Alt İskonto (Tutar) :"
        '
        'txtGenelToplam
        '
        Me.txtGenelToplam.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtGenelToplam.Cursor = System.Windows.Forms.Cursors.No
        Me.txtGenelToplam.EditValue = "0,00"
        Me.txtGenelToplam.Location = New System.Drawing.Point(871, 116)
        Me.txtGenelToplam.Name = "txtGenelToplam"
        Me.txtGenelToplam.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtGenelToplam.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtGenelToplam.Properties.Appearance.Options.UseFont = True
        Me.txtGenelToplam.Properties.Appearance.Options.UseForeColor = True
        Me.txtGenelToplam.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGenelToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtGenelToplam.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGenelToplam.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtGenelToplam.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtGenelToplam.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtGenelToplam.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGenelToplam.Properties.ReadOnly = True
        Me.txtGenelToplam.Size = New System.Drawing.Size(126, 20)
        Me.txtGenelToplam.TabIndex = 42
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl19.Appearance.Options.UseBackColor = True
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl19.Location = New System.Drawing.Point(783, 116)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(87, 21)
        Me.LabelControl19.TabIndex = 41
        Me.LabelControl19.Text = "Genel Toplam :"
        '
        'txtToplamKDV
        '
        Me.txtToplamKDV.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtToplamKDV.Cursor = System.Windows.Forms.Cursors.No
        Me.txtToplamKDV.EditValue = "0,00"
        Me.txtToplamKDV.Location = New System.Drawing.Point(871, 94)
        Me.txtToplamKDV.Name = "txtToplamKDV"
        Me.txtToplamKDV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtToplamKDV.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtToplamKDV.Properties.Appearance.Options.UseFont = True
        Me.txtToplamKDV.Properties.Appearance.Options.UseForeColor = True
        Me.txtToplamKDV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtToplamKDV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtToplamKDV.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtToplamKDV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtToplamKDV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtToplamKDV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtToplamKDV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtToplamKDV.Properties.ReadOnly = True
        Me.txtToplamKDV.Size = New System.Drawing.Size(126, 20)
        Me.txtToplamKDV.TabIndex = 40
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl18.Appearance.Options.UseBackColor = True
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl18.Location = New System.Drawing.Point(783, 94)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(87, 21)
        Me.LabelControl18.TabIndex = 39
        Me.LabelControl18.Text = "Toplam KDV :"
        '
        'txtAraToplam
        '
        Me.txtAraToplam.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAraToplam.Cursor = System.Windows.Forms.Cursors.No
        Me.txtAraToplam.EditValue = "0,00"
        Me.txtAraToplam.Location = New System.Drawing.Point(871, 72)
        Me.txtAraToplam.Name = "txtAraToplam"
        Me.txtAraToplam.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAraToplam.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtAraToplam.Properties.Appearance.Options.UseFont = True
        Me.txtAraToplam.Properties.Appearance.Options.UseForeColor = True
        Me.txtAraToplam.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAraToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAraToplam.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAraToplam.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtAraToplam.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAraToplam.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtAraToplam.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAraToplam.Properties.ReadOnly = True
        Me.txtAraToplam.Size = New System.Drawing.Size(126, 20)
        Me.txtAraToplam.TabIndex = 38
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl17.Location = New System.Drawing.Point(783, 72)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(87, 21)
        Me.LabelControl17.TabIndex = 37
        Me.LabelControl17.Text = "Ara Toplam :"
        '
        'TxtToplamIskonto
        '
        Me.TxtToplamIskonto.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.TxtToplamIskonto.Cursor = System.Windows.Forms.Cursors.No
        Me.TxtToplamIskonto.EditValue = "0,00"
        Me.TxtToplamIskonto.Location = New System.Drawing.Point(871, 50)
        Me.TxtToplamIskonto.Name = "TxtToplamIskonto"
        Me.TxtToplamIskonto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TxtToplamIskonto.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.TxtToplamIskonto.Properties.Appearance.Options.UseFont = True
        Me.TxtToplamIskonto.Properties.Appearance.Options.UseForeColor = True
        Me.TxtToplamIskonto.Properties.Appearance.Options.UseTextOptions = True
        Me.TxtToplamIskonto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TxtToplamIskonto.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TxtToplamIskonto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.TxtToplamIskonto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TxtToplamIskonto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.TxtToplamIskonto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TxtToplamIskonto.Properties.ReadOnly = True
        Me.TxtToplamIskonto.Size = New System.Drawing.Size(126, 20)
        Me.TxtToplamIskonto.TabIndex = 36
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl16.Appearance.Options.UseBackColor = True
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl16.Location = New System.Drawing.Point(783, 50)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(87, 21)
        Me.LabelControl16.TabIndex = 35
        Me.LabelControl16.Text = "Toplam İskonto :"
        '
        'txtAnaToplam
        '
        Me.txtAnaToplam.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.txtAnaToplam.Cursor = System.Windows.Forms.Cursors.No
        Me.txtAnaToplam.EditValue = "0,00"
        Me.txtAnaToplam.Location = New System.Drawing.Point(871, 28)
        Me.txtAnaToplam.Name = "txtAnaToplam"
        Me.txtAnaToplam.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAnaToplam.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtAnaToplam.Properties.Appearance.Options.UseFont = True
        Me.txtAnaToplam.Properties.Appearance.Options.UseForeColor = True
        Me.txtAnaToplam.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAnaToplam.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAnaToplam.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtAnaToplam.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtAnaToplam.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtAnaToplam.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtAnaToplam.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtAnaToplam.Properties.ReadOnly = True
        Me.txtAnaToplam.Size = New System.Drawing.Size(126, 20)
        Me.txtAnaToplam.TabIndex = 34
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.White
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.LabelControl15.Location = New System.Drawing.Point(783, 28)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(87, 21)
        Me.LabelControl15.TabIndex = 33
        Me.LabelControl15.Text = "Toplam :"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.TXT_ALTACIKLAMA)
        Me.GroupControl4.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl4.Location = New System.Drawing.Point(9, 28)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(495, 112)
        Me.GroupControl4.TabIndex = 21
        Me.GroupControl4.Text = "Belge Notu / Açıklama :"
        '
        'TXT_ALTACIKLAMA
        '
        Me.TXT_ALTACIKLAMA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TXT_ALTACIKLAMA.Location = New System.Drawing.Point(2, 20)
        Me.TXT_ALTACIKLAMA.Name = "TXT_ALTACIKLAMA"
        Me.TXT_ALTACIKLAMA.Size = New System.Drawing.Size(491, 90)
        Me.TXT_ALTACIKLAMA.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Maroon
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl1.Controls.Add(Me.txtIslemTipi)
        Me.GroupControl1.Controls.Add(Me.BELGETIPISTR)
        Me.GroupControl1.Controls.Add(Me.txtVergiTipi)
        Me.GroupControl1.Controls.Add(Me.SimpleButton4)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.CARIISK3)
        Me.GroupControl1.Controls.Add(Me.CARIISK2)
        Me.GroupControl1.Controls.Add(Me.CARIISK1)
        Me.GroupControl1.Controls.Add(Me.FRMKAPAT)
        Me.GroupControl1.Controls.Add(Me.IND)
        Me.GroupControl1.Controls.Add(Me.BARKODLBL)
        Me.GroupControl1.Controls.Add(Me.txtKurORJ)
        Me.GroupControl1.Controls.Add(Me.CARIIND)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeSeri)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.txtBelgeSeri)
        Me.GroupControl1.Controls.Add(Me.txtEvrakTipi)
        Me.GroupControl1.Controls.Add(Me.LabelControl25)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeTarihi)
        Me.GroupControl1.Controls.Add(Me.txtBelgeTarihi)
        Me.GroupControl1.Controls.Add(Me.txtKurEX)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.txtOK3)
        Me.GroupControl1.Controls.Add(Me.txtOK2)
        Me.GroupControl1.Controls.Add(Me.txtOK1)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.txtParaBirimi)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.txtPersonelAdi)
        Me.GroupControl1.Controls.Add(Me.txtKasa)
        Me.GroupControl1.Controls.Add(Me.txtSube)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtIrsaliyeNo)
        Me.GroupControl1.Controls.Add(Me.txtBelgeNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtCariKodu)
        Me.GroupControl1.Controls.Add(Me.txtCariAdi)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl1.Location = New System.Drawing.Point(0, 24)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1008, 131)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Belge Başlığı"
        '
        'txtIslemTipi
        '
        Me.txtIslemTipi.EditValue = "Toptan"
        Me.txtIslemTipi.Location = New System.Drawing.Point(848, 50)
        Me.txtIslemTipi.Name = "txtIslemTipi"
        Me.txtIslemTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIslemTipi.Properties.Items.AddRange(New Object() {"Toptan", "Perakende"})
        Me.txtIslemTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtIslemTipi.Size = New System.Drawing.Size(154, 20)
        Me.txtIslemTipi.TabIndex = 14
        '
        'BELGETIPISTR
        '
        Me.BELGETIPISTR.AutoSize = True
        Me.BELGETIPISTR.Location = New System.Drawing.Point(970, 3)
        Me.BELGETIPISTR.Name = "BELGETIPISTR"
        Me.BELGETIPISTR.Size = New System.Drawing.Size(13, 13)
        Me.BELGETIPISTR.TabIndex = 58
        Me.BELGETIPISTR.Text = "0"
        Me.BELGETIPISTR.Visible = False
        '
        'txtVergiTipi
        '
        Me.txtVergiTipi.EditValue = "R"
        Me.txtVergiTipi.Location = New System.Drawing.Point(969, 50)
        Me.txtVergiTipi.Name = "txtVergiTipi"
        Me.txtVergiTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVergiTipi.Properties.Items.AddRange(New Object() {"R", "G"})
        Me.txtVergiTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtVergiTipi.Size = New System.Drawing.Size(33, 20)
        Me.txtVergiTipi.TabIndex = 57
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton4.Location = New System.Drawing.Point(742, 102)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton4.TabIndex = 54
        '
        'SimpleButton3
        '
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton3.Location = New System.Drawing.Point(742, 76)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton3.TabIndex = 53
        '
        'SimpleButton2
        '
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.Location = New System.Drawing.Point(742, 50)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton2.TabIndex = 52
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(742, 24)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(22, 20)
        Me.SimpleButton1.TabIndex = 51
        '
        'CARIISK3
        '
        Me.CARIISK3.AutoSize = True
        Me.CARIISK3.Location = New System.Drawing.Point(64, 3)
        Me.CARIISK3.Name = "CARIISK3"
        Me.CARIISK3.Size = New System.Drawing.Size(13, 13)
        Me.CARIISK3.TabIndex = 49
        Me.CARIISK3.Text = "0"
        Me.CARIISK3.Visible = False
        '
        'CARIISK2
        '
        Me.CARIISK2.AutoSize = True
        Me.CARIISK2.Location = New System.Drawing.Point(45, 3)
        Me.CARIISK2.Name = "CARIISK2"
        Me.CARIISK2.Size = New System.Drawing.Size(13, 13)
        Me.CARIISK2.TabIndex = 48
        Me.CARIISK2.Text = "0"
        Me.CARIISK2.Visible = False
        '
        'CARIISK1
        '
        Me.CARIISK1.AutoSize = True
        Me.CARIISK1.Location = New System.Drawing.Point(25, 3)
        Me.CARIISK1.Name = "CARIISK1"
        Me.CARIISK1.Size = New System.Drawing.Size(13, 13)
        Me.CARIISK1.TabIndex = 47
        Me.CARIISK1.Text = "0"
        Me.CARIISK1.Visible = False
        '
        'FRMKAPAT
        '
        Me.FRMKAPAT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.FRMKAPAT.Location = New System.Drawing.Point(962, -89)
        Me.FRMKAPAT.Name = "FRMKAPAT"
        Me.FRMKAPAT.Size = New System.Drawing.Size(40, 13)
        Me.FRMKAPAT.TabIndex = 46
        Me.FRMKAPAT.Text = "SimpleButton1"
        '
        'IND
        '
        Me.IND.AutoSize = True
        Me.IND.Location = New System.Drawing.Point(989, 3)
        Me.IND.Name = "IND"
        Me.IND.Size = New System.Drawing.Size(13, 13)
        Me.IND.TabIndex = 45
        Me.IND.Text = "0"
        Me.IND.Visible = False
        '
        'BARKODLBL
        '
        Me.BARKODLBL.AutoSize = True
        Me.BARKODLBL.Location = New System.Drawing.Point(916, 5)
        Me.BARKODLBL.Name = "BARKODLBL"
        Me.BARKODLBL.Size = New System.Drawing.Size(0, 13)
        Me.BARKODLBL.TabIndex = 44
        Me.BARKODLBL.Visible = False
        '
        'txtKurORJ
        '
        Me.txtKurORJ.Location = New System.Drawing.Point(848, 25)
        Me.txtKurORJ.Name = "txtKurORJ"
        Me.txtKurORJ.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKurORJ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKurORJ.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKurORJ.Properties.DisplayFormat.FormatString = "n4"
        Me.txtKurORJ.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurORJ.Properties.EditFormat.FormatString = "n4"
        Me.txtKurORJ.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurORJ.Properties.Mask.EditMask = "n4"
        Me.txtKurORJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtKurORJ.Size = New System.Drawing.Size(154, 20)
        Me.txtKurORJ.TabIndex = 13
        '
        'CARIIND
        '
        Me.CARIIND.AutoSize = True
        Me.CARIIND.Location = New System.Drawing.Point(6, 3)
        Me.CARIIND.Name = "CARIIND"
        Me.CARIIND.Size = New System.Drawing.Size(13, 13)
        Me.CARIIND.TabIndex = 42
        Me.CARIIND.Text = "0"
        Me.CARIIND.Visible = False
        '
        'txtIrsaliyeSeri
        '
        Me.txtIrsaliyeSeri.Enabled = False
        Me.txtIrsaliyeSeri.Location = New System.Drawing.Point(951, 76)
        Me.txtIrsaliyeSeri.Name = "txtIrsaliyeSeri"
        Me.txtIrsaliyeSeri.Size = New System.Drawing.Size(34, 20)
        Me.txtIrsaliyeSeri.TabIndex = 15
        Me.txtIrsaliyeSeri.Visible = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Appearance.Options.UseTextOptions = True
        Me.LabelControl26.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl26.Location = New System.Drawing.Point(766, 53)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl26.TabIndex = 38
        Me.LabelControl26.Text = "İşlem Tipi :"
        '
        'txtBelgeSeri
        '
        Me.txtBelgeSeri.EditValue = ""
        Me.txtBelgeSeri.Location = New System.Drawing.Point(97, 76)
        Me.txtBelgeSeri.Name = "txtBelgeSeri"
        Me.txtBelgeSeri.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBelgeSeri.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBelgeSeri.Properties.MaxLength = 3
        Me.txtBelgeSeri.Size = New System.Drawing.Size(35, 20)
        Me.txtBelgeSeri.TabIndex = 2
        '
        'txtEvrakTipi
        '
        Me.txtEvrakTipi.EditValue = "Normal"
        Me.txtEvrakTipi.Enabled = False
        Me.txtEvrakTipi.Location = New System.Drawing.Point(97, 24)
        Me.txtEvrakTipi.Name = "txtEvrakTipi"
        Me.txtEvrakTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtEvrakTipi.Properties.Items.AddRange(New Object() {"Normal", "İade"})
        Me.txtEvrakTipi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtEvrakTipi.Size = New System.Drawing.Size(160, 20)
        Me.txtEvrakTipi.TabIndex = 0
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.Location = New System.Drawing.Point(23, 27)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl25.TabIndex = 35
        Me.LabelControl25.Text = "* Evrak Tipi :"
        '
        'txtIrsaliyeTarihi
        '
        Me.txtIrsaliyeTarihi.EditValue = Nothing
        Me.txtIrsaliyeTarihi.Enabled = False
        Me.txtIrsaliyeTarihi.Location = New System.Drawing.Point(951, 102)
        Me.txtIrsaliyeTarihi.Name = "txtIrsaliyeTarihi"
        Me.txtIrsaliyeTarihi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIrsaliyeTarihi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtIrsaliyeTarihi.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/([012]?[1-9]|[123]0|31)/([123][0-9])?[0-9][0-9]"
        Me.txtIrsaliyeTarihi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtIrsaliyeTarihi.Size = New System.Drawing.Size(51, 20)
        Me.txtIrsaliyeTarihi.TabIndex = 17
        Me.txtIrsaliyeTarihi.Visible = False
        '
        'txtBelgeTarihi
        '
        Me.txtBelgeTarihi.EditValue = New Date(2017, 2, 12, 3, 41, 31, 528)
        Me.txtBelgeTarihi.Location = New System.Drawing.Point(97, 50)
        Me.txtBelgeTarihi.Name = "txtBelgeTarihi"
        Me.txtBelgeTarihi.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtBelgeTarihi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBelgeTarihi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtBelgeTarihi.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtBelgeTarihi.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None)
        Me.txtBelgeTarihi.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.txtBelgeTarihi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtBelgeTarihi.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBelgeTarihi.Size = New System.Drawing.Size(160, 20)
        Me.txtBelgeTarihi.TabIndex = 1
        '
        'txtKurEX
        '
        Me.txtKurEX.Location = New System.Drawing.Point(766, -20)
        Me.txtKurEX.Name = "txtKurEX"
        Me.txtKurEX.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKurEX.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtKurEX.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtKurEX.Properties.DisplayFormat.FormatString = "n4"
        Me.txtKurEX.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurEX.Properties.EditFormat.FormatString = "n4"
        Me.txtKurEX.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtKurEX.Properties.Mask.EditMask = "n4"
        Me.txtKurEX.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtKurEX.Size = New System.Drawing.Size(46, 20)
        Me.txtKurEX.TabIndex = 32
        Me.txtKurEX.Visible = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.Location = New System.Drawing.Point(766, 27)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl14.TabIndex = 31
        Me.LabelControl14.Text = "Belge Kuru :"
        '
        'txtOK3
        '
        Me.txtOK3.Location = New System.Drawing.Point(584, 102)
        Me.txtOK3.Name = "txtOK3"
        Me.txtOK3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK3.Size = New System.Drawing.Size(159, 20)
        Me.txtOK3.TabIndex = 12
        '
        'txtOK2
        '
        Me.txtOK2.Location = New System.Drawing.Point(584, 76)
        Me.txtOK2.Name = "txtOK2"
        Me.txtOK2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK2.Size = New System.Drawing.Size(159, 20)
        Me.txtOK2.TabIndex = 11
        '
        'txtOK1
        '
        Me.txtOK1.Location = New System.Drawing.Point(584, 50)
        Me.txtOK1.Name = "txtOK1"
        Me.txtOK1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtOK1.Size = New System.Drawing.Size(159, 20)
        Me.txtOK1.TabIndex = 10
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(513, 105)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 27
        Me.LabelControl11.Text = "Özel Kod 3 :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(513, 79)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "Özel Kod 2 :"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Location = New System.Drawing.Point(513, 53)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl13.TabIndex = 25
        Me.LabelControl13.Text = "Özel Kod 1 :"
        '
        'txtParaBirimi
        '
        Me.txtParaBirimi.Location = New System.Drawing.Point(97, 102)
        Me.txtParaBirimi.Name = "txtParaBirimi"
        Me.txtParaBirimi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtParaBirimi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtParaBirimi.Size = New System.Drawing.Size(160, 20)
        Me.txtParaBirimi.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(15, 105)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl10.TabIndex = 23
        Me.LabelControl10.Text = "* Para Birimi :"
        '
        'txtPersonelAdi
        '
        Me.txtPersonelAdi.Location = New System.Drawing.Point(584, 24)
        Me.txtPersonelAdi.Name = "txtPersonelAdi"
        Me.txtPersonelAdi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPersonelAdi.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtPersonelAdi.Size = New System.Drawing.Size(159, 20)
        Me.txtPersonelAdi.TabIndex = 9
        '
        'txtKasa
        '
        Me.txtKasa.Location = New System.Drawing.Point(345, 103)
        Me.txtKasa.Name = "txtKasa"
        Me.txtKasa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKasa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtKasa.Size = New System.Drawing.Size(159, 20)
        Me.txtKasa.TabIndex = 8
        Me.txtKasa.Visible = False
        '
        'txtSube
        '
        Me.txtSube.Location = New System.Drawing.Point(345, 77)
        Me.txtSube.Name = "txtSube"
        Me.txtSube.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSube.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtSube.Size = New System.Drawing.Size(159, 20)
        Me.txtSube.TabIndex = 7
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(510, 27)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Personel :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(271, 106)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl7.TabIndex = 15
        Me.LabelControl7.Text = "* Kasa :"
        Me.LabelControl7.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(260, 80)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "* Şube && Depo :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(770, 106)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "Alt B. Tarihi :"
        Me.LabelControl4.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(770, 79)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Vergi Tipi :"
        Me.LabelControl5.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(0, 79)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "* Belge Seri/No :"
        '
        'txtIrsaliyeNo
        '
        Me.txtIrsaliyeNo.Enabled = False
        Me.txtIrsaliyeNo.Location = New System.Drawing.Point(984, 76)
        Me.txtIrsaliyeNo.Name = "txtIrsaliyeNo"
        Me.txtIrsaliyeNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtIrsaliyeNo.Size = New System.Drawing.Size(18, 20)
        Me.txtIrsaliyeNo.TabIndex = 16
        Me.txtIrsaliyeNo.Visible = False
        '
        'txtBelgeNo
        '
        Me.txtBelgeNo.Location = New System.Drawing.Point(131, 76)
        Me.txtBelgeNo.Name = "txtBelgeNo"
        Me.txtBelgeNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtBelgeNo.Size = New System.Drawing.Size(126, 20)
        Me.txtBelgeNo.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(9, 55)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "* Belge Tarihi :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(269, 54)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "* Cari Adı :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(269, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "* Cari Kodu :"
        '
        'txtCariKodu
        '
        Me.txtCariKodu.Location = New System.Drawing.Point(345, 25)
        Me.txtCariKodu.Name = "txtCariKodu"
        Me.txtCariKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCariKodu.Properties.ReadOnly = True
        Me.txtCariKodu.Size = New System.Drawing.Size(159, 20)
        Me.txtCariKodu.TabIndex = 5
        '
        'txtCariAdi
        '
        Me.txtCariAdi.Location = New System.Drawing.Point(345, 51)
        Me.txtCariAdi.Name = "txtCariAdi"
        Me.txtCariAdi.Properties.ReadOnly = True
        Me.txtCariAdi.Size = New System.Drawing.Size(159, 20)
        Me.txtCariAdi.TabIndex = 6
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeToolStripMenuItem, Me.İşlemlerToolStripMenuItem, Me.ÖdemeToolStripMenuItem, Me.AraçlarToolStripMenuItem, Me.AltBelgelerToolStripMenuItem, Me.BilgiToolStripMenuItem, Me.GörünümToolStripMenuItem, Me.EklentilerToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BelgeToolStripMenuItem
        '
        Me.BelgeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeKopyalaToolStripMenuItem, Me.BelgeYazdırToolStripMenuItem, Me.DışarıAktarToolStripMenuItem, Me.İçeAlToolStripMenuItem, Me.BelgeAyarlarıToolStripMenuItem, Me.ToolStripSeparator1, Me.BelgeyiİptalEtToolStripMenuItem})
        Me.BelgeToolStripMenuItem.Name = "BelgeToolStripMenuItem"
        Me.BelgeToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.BelgeToolStripMenuItem.Text = "Belge"
        '
        'BelgeKopyalaToolStripMenuItem
        '
        Me.BelgeKopyalaToolStripMenuItem.Name = "BelgeKopyalaToolStripMenuItem"
        Me.BelgeKopyalaToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+K]"
        Me.BelgeKopyalaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K
        Me.BelgeKopyalaToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeKopyalaToolStripMenuItem.Text = "Belge Kopyala"
        '
        'BelgeYazdırToolStripMenuItem
        '
        Me.BelgeYazdırToolStripMenuItem.Name = "BelgeYazdırToolStripMenuItem"
        Me.BelgeYazdırToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+P]"
        Me.BelgeYazdırToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P
        Me.BelgeYazdırToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeYazdırToolStripMenuItem.Text = "Belge Yazdır"
        '
        'DışarıAktarToolStripMenuItem
        '
        Me.DışarıAktarToolStripMenuItem.Name = "DışarıAktarToolStripMenuItem"
        Me.DışarıAktarToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.DışarıAktarToolStripMenuItem.Text = "Dışa Aktar (Excel)"
        '
        'İçeAlToolStripMenuItem
        '
        Me.İçeAlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖrnekŞablonToolStripMenuItem, Me.DosyaSeçToolStripMenuItem})
        Me.İçeAlToolStripMenuItem.Name = "İçeAlToolStripMenuItem"
        Me.İçeAlToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.İçeAlToolStripMenuItem.Text = "İçe Al (Excel)"
        '
        'ÖrnekŞablonToolStripMenuItem
        '
        Me.ÖrnekŞablonToolStripMenuItem.Name = "ÖrnekŞablonToolStripMenuItem"
        Me.ÖrnekŞablonToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ÖrnekŞablonToolStripMenuItem.Text = "Örnek Şablon"
        '
        'DosyaSeçToolStripMenuItem
        '
        Me.DosyaSeçToolStripMenuItem.Name = "DosyaSeçToolStripMenuItem"
        Me.DosyaSeçToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DosyaSeçToolStripMenuItem.Text = "Dosya Seç"
        '
        'BelgeAyarlarıToolStripMenuItem
        '
        Me.BelgeAyarlarıToolStripMenuItem.Name = "BelgeAyarlarıToolStripMenuItem"
        Me.BelgeAyarlarıToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeAyarlarıToolStripMenuItem.Text = "Belge Ayarları"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(194, 6)
        '
        'BelgeyiİptalEtToolStripMenuItem
        '
        Me.BelgeyiİptalEtToolStripMenuItem.Name = "BelgeyiİptalEtToolStripMenuItem"
        Me.BelgeyiİptalEtToolStripMenuItem.ShortcutKeyDisplayString = "[Alt+Del]"
        Me.BelgeyiİptalEtToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Delete
        Me.BelgeyiİptalEtToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BelgeyiİptalEtToolStripMenuItem.Text = "Belgeyi Sil"
        '
        'İşlemlerToolStripMenuItem
        '
        Me.İşlemlerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CariDüzenleToolStripMenuItem, Me.StokDüzenleToolStripMenuItem, Me.ToolStripSeparator2, Me.TümSatırlarıSeçToolStripMenuItem, Me.SeçiliSatırlarıSilToolStripMenuItem, Me.SeçiliDeğeriYayToolStripMenuItem, Me.FiyatDeğiştirToolStripMenuItem})
        Me.İşlemlerToolStripMenuItem.Name = "İşlemlerToolStripMenuItem"
        Me.İşlemlerToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.İşlemlerToolStripMenuItem.Text = "İşlemler"
        '
        'CariDüzenleToolStripMenuItem
        '
        Me.CariDüzenleToolStripMenuItem.Name = "CariDüzenleToolStripMenuItem"
        Me.CariDüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[F12]"
        Me.CariDüzenleToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CariDüzenleToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.CariDüzenleToolStripMenuItem.Text = "Cari Düzenle"
        '
        'StokDüzenleToolStripMenuItem
        '
        Me.StokDüzenleToolStripMenuItem.Name = "StokDüzenleToolStripMenuItem"
        Me.StokDüzenleToolStripMenuItem.ShortcutKeyDisplayString = "[F4]"
        Me.StokDüzenleToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.StokDüzenleToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.StokDüzenleToolStripMenuItem.Text = "Stok Düzenle"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(242, 6)
        '
        'TümSatırlarıSeçToolStripMenuItem
        '
        Me.TümSatırlarıSeçToolStripMenuItem.Name = "TümSatırlarıSeçToolStripMenuItem"
        Me.TümSatırlarıSeçToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+A]"
        Me.TümSatırlarıSeçToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.TümSatırlarıSeçToolStripMenuItem.Text = "Tüm Satırları Seç"
        '
        'SeçiliSatırlarıSilToolStripMenuItem
        '
        Me.SeçiliSatırlarıSilToolStripMenuItem.Name = "SeçiliSatırlarıSilToolStripMenuItem"
        Me.SeçiliSatırlarıSilToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+Del]"
        Me.SeçiliSatırlarıSilToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete
        Me.SeçiliSatırlarıSilToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SeçiliSatırlarıSilToolStripMenuItem.Text = "Seçili Satır(ları) Sil"
        '
        'SeçiliDeğeriYayToolStripMenuItem
        '
        Me.SeçiliDeğeriYayToolStripMenuItem.Name = "SeçiliDeğeriYayToolStripMenuItem"
        Me.SeçiliDeğeriYayToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+Shift+Y]"
        Me.SeçiliDeğeriYayToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Y
        Me.SeçiliDeğeriYayToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.SeçiliDeğeriYayToolStripMenuItem.Text = "Seçili Değeri Yay"
        '
        'FiyatDeğiştirToolStripMenuItem
        '
        Me.FiyatDeğiştirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FiyatUygulaToolStripMenuItem, Me.FiyatUygulaToolStripMenuItem1, Me.FiyatUygulaToolStripMenuItem2, Me.AlışFiyatıUygulaToolStripMenuItem})
        Me.FiyatDeğiştirToolStripMenuItem.Name = "FiyatDeğiştirToolStripMenuItem"
        Me.FiyatDeğiştirToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.FiyatDeğiştirToolStripMenuItem.Text = "Seçili Satır(lar) Fiyatlarını Değiştir"
        '
        'FiyatUygulaToolStripMenuItem
        '
        Me.FiyatUygulaToolStripMenuItem.Name = "FiyatUygulaToolStripMenuItem"
        Me.FiyatUygulaToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+F1]"
        Me.FiyatUygulaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1
        Me.FiyatUygulaToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.FiyatUygulaToolStripMenuItem.Text = "1. Fiyat Uygula"
        '
        'FiyatUygulaToolStripMenuItem1
        '
        Me.FiyatUygulaToolStripMenuItem1.Name = "FiyatUygulaToolStripMenuItem1"
        Me.FiyatUygulaToolStripMenuItem1.ShortcutKeyDisplayString = "[Ctrl+F2]"
        Me.FiyatUygulaToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2
        Me.FiyatUygulaToolStripMenuItem1.Size = New System.Drawing.Size(224, 22)
        Me.FiyatUygulaToolStripMenuItem1.Text = "2. Fiyat Uygula"
        '
        'FiyatUygulaToolStripMenuItem2
        '
        Me.FiyatUygulaToolStripMenuItem2.Name = "FiyatUygulaToolStripMenuItem2"
        Me.FiyatUygulaToolStripMenuItem2.ShortcutKeyDisplayString = "[Ctrl+F3]"
        Me.FiyatUygulaToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3
        Me.FiyatUygulaToolStripMenuItem2.Size = New System.Drawing.Size(224, 22)
        Me.FiyatUygulaToolStripMenuItem2.Text = "3. Fiyat Uygula"
        '
        'AlışFiyatıUygulaToolStripMenuItem
        '
        Me.AlışFiyatıUygulaToolStripMenuItem.Name = "AlışFiyatıUygulaToolStripMenuItem"
        Me.AlışFiyatıUygulaToolStripMenuItem.ShortcutKeyDisplayString = "[Ctrl+F10]"
        Me.AlışFiyatıUygulaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F10
        Me.AlışFiyatıUygulaToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.AlışFiyatıUygulaToolStripMenuItem.Text = "Alış Fiyatı Uygula"
        '
        'ÖdemeToolStripMenuItem
        '
        Me.ÖdemeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FaturaKapatmaToolStripMenuItem})
        Me.ÖdemeToolStripMenuItem.Name = "ÖdemeToolStripMenuItem"
        Me.ÖdemeToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.ÖdemeToolStripMenuItem.Text = "Ödeme"
        '
        'FaturaKapatmaToolStripMenuItem
        '
        Me.FaturaKapatmaToolStripMenuItem.Name = "FaturaKapatmaToolStripMenuItem"
        Me.FaturaKapatmaToolStripMenuItem.ShortcutKeyDisplayString = "[F5]"
        Me.FaturaKapatmaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.FaturaKapatmaToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.FaturaKapatmaToolStripMenuItem.Text = "Fatura Kapatma"
        '
        'AraçlarToolStripMenuItem
        '
        Me.AraçlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HesapMakinesiToolStripMenuItem, Me.ToolStripSeparator6, Me.DövizKurlarıToolStripMenuItem})
        Me.AraçlarToolStripMenuItem.Name = "AraçlarToolStripMenuItem"
        Me.AraçlarToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.AraçlarToolStripMenuItem.Text = "Araçlar"
        '
        'HesapMakinesiToolStripMenuItem
        '
        Me.HesapMakinesiToolStripMenuItem.Name = "HesapMakinesiToolStripMenuItem"
        Me.HesapMakinesiToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.HesapMakinesiToolStripMenuItem.Text = "Hesap Makinesi"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(154, 6)
        '
        'DövizKurlarıToolStripMenuItem
        '
        Me.DövizKurlarıToolStripMenuItem.Name = "DövizKurlarıToolStripMenuItem"
        Me.DövizKurlarıToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DövizKurlarıToolStripMenuItem.Text = "Döviz Kurları"
        '
        'AltBelgelerToolStripMenuItem
        '
        Me.AltBelgelerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltBelgelerToolStripMenuItem1, Me.ToolStripSeparator3, Me.FaturalaştırToolStripMenuItem, Me.İrsaliyeleştirToolStripMenuItem, Me.SiparişleştirToolStripMenuItem})
        Me.AltBelgelerToolStripMenuItem.Name = "AltBelgelerToolStripMenuItem"
        Me.AltBelgelerToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.AltBelgelerToolStripMenuItem.Text = "Belgelendir"
        '
        'AltBelgelerToolStripMenuItem1
        '
        Me.AltBelgelerToolStripMenuItem1.Name = "AltBelgelerToolStripMenuItem1"
        Me.AltBelgelerToolStripMenuItem1.Size = New System.Drawing.Size(168, 22)
        Me.AltBelgelerToolStripMenuItem1.Text = "Bağlantılı Belgeler"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(165, 6)
        '
        'FaturalaştırToolStripMenuItem
        '
        Me.FaturalaştırToolStripMenuItem.Name = "FaturalaştırToolStripMenuItem"
        Me.FaturalaştırToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FaturalaştırToolStripMenuItem.Text = "Faturalaştır"
        Me.FaturalaştırToolStripMenuItem.Visible = False
        '
        'İrsaliyeleştirToolStripMenuItem
        '
        Me.İrsaliyeleştirToolStripMenuItem.Name = "İrsaliyeleştirToolStripMenuItem"
        Me.İrsaliyeleştirToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.İrsaliyeleştirToolStripMenuItem.Text = "İrsaliyeleştir"
        Me.İrsaliyeleştirToolStripMenuItem.Visible = False
        '
        'SiparişleştirToolStripMenuItem
        '
        Me.SiparişleştirToolStripMenuItem.Name = "SiparişleştirToolStripMenuItem"
        Me.SiparişleştirToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SiparişleştirToolStripMenuItem.Text = "Siparişleştir"
        Me.SiparişleştirToolStripMenuItem.Visible = False
        '
        'BilgiToolStripMenuItem
        '
        Me.BilgiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KarZararAnaliziToolStripMenuItem, Me.ToolStripSeparator5, Me.FiyatAnaliziToolStripMenuItem, Me.EnvanterBilgisiToolStripMenuItem})
        Me.BilgiToolStripMenuItem.Name = "BilgiToolStripMenuItem"
        Me.BilgiToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.BilgiToolStripMenuItem.Text = "Bilgi"
        '
        'KarZararAnaliziToolStripMenuItem
        '
        Me.KarZararAnaliziToolStripMenuItem.Name = "KarZararAnaliziToolStripMenuItem"
        Me.KarZararAnaliziToolStripMenuItem.ShortcutKeyDisplayString = "[F6]"
        Me.KarZararAnaliziToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.KarZararAnaliziToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.KarZararAnaliziToolStripMenuItem.Text = "Kar - Zarar Analizi"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(204, 6)
        '
        'FiyatAnaliziToolStripMenuItem
        '
        Me.FiyatAnaliziToolStripMenuItem.Name = "FiyatAnaliziToolStripMenuItem"
        Me.FiyatAnaliziToolStripMenuItem.ShortcutKeyDisplayString = "[F7]"
        Me.FiyatAnaliziToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.FiyatAnaliziToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.FiyatAnaliziToolStripMenuItem.Text = "Fiyat Analizi"
        '
        'EnvanterBilgisiToolStripMenuItem
        '
        Me.EnvanterBilgisiToolStripMenuItem.Name = "EnvanterBilgisiToolStripMenuItem"
        Me.EnvanterBilgisiToolStripMenuItem.ShortcutKeyDisplayString = "[F8]"
        Me.EnvanterBilgisiToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.EnvanterBilgisiToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.EnvanterBilgisiToolStripMenuItem.Text = "Stok Envanter Bilgisi"
        '
        'GörünümToolStripMenuItem
        '
        Me.GörünümToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelgeKalemleriDüzenleToolStripMenuItem, Me.GörünümüKaydetToolStripMenuItem})
        Me.GörünümToolStripMenuItem.Name = "GörünümToolStripMenuItem"
        Me.GörünümToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.GörünümToolStripMenuItem.Text = "Görünüm"
        '
        'BelgeKalemleriDüzenleToolStripMenuItem
        '
        Me.BelgeKalemleriDüzenleToolStripMenuItem.Name = "BelgeKalemleriDüzenleToolStripMenuItem"
        Me.BelgeKalemleriDüzenleToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.BelgeKalemleriDüzenleToolStripMenuItem.Text = "Görünümü Düzenle"
        '
        'GörünümüKaydetToolStripMenuItem
        '
        Me.GörünümüKaydetToolStripMenuItem.Name = "GörünümüKaydetToolStripMenuItem"
        Me.GörünümüKaydetToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.GörünümüKaydetToolStripMenuItem.Text = "Görünümü Kaydet"
        '
        'EklentilerToolStripMenuItem
        '
        Me.EklentilerToolStripMenuItem.Name = "EklentilerToolStripMenuItem"
        Me.EklentilerToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.EklentilerToolStripMenuItem.Text = "Eklentiler"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'tmrBelgeYenile
        '
        Me.tmrBelgeYenile.Interval = 1000
        '
        'colTESLIMSARTI
        '
        Me.colTESLIMSARTI.Caption = "TESLIMSARTI"
        Me.colTESLIMSARTI.ColumnEdit = Me.txtTeslimSarti
        Me.colTESLIMSARTI.FieldName = "TESLIMSARTI"
        Me.colTESLIMSARTI.Name = "colTESLIMSARTI"
        '
        'colTASIMASEKLI
        '
        Me.colTASIMASEKLI.Caption = "TASIMASEKLI"
        Me.colTASIMASEKLI.ColumnEdit = Me.txtTasimaSekli
        Me.colTASIMASEKLI.FieldName = "TASIMASEKLI"
        Me.colTASIMASEKLI.Name = "colTASIMASEKLI"
        '
        'txtTeslimSarti
        '
        Me.txtTeslimSarti.AutoHeight = False
        Me.txtTeslimSarti.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTeslimSarti.Items.AddRange(New Object() {"CFR", "CIF", "CIP", "CPT", "DAF", "DDP", "DDU", "DEQ", "DES", "EXW", "FAS", "FCA", "FOB", "DAP", "DAT"})
        Me.txtTeslimSarti.Name = "txtTeslimSarti"
        '
        'txtTasimaSekli
        '
        Me.txtTasimaSekli.AutoHeight = False
        Me.txtTasimaSekli.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTasimaSekli.Items.AddRange(New Object() {"Hiçbiri", "Deniz Taşımacılığı", "Demiryolu Taşımacılığı", "Karayolu Taşımacılığı", "Hava Taşımacılığı", "E-Posta", "Birden  Çok Taşımacılık", "Sabit Nakliye", "İç Su Taşımacılığı", "Taşıma Modu Uygun Değil"})
        Me.txtTasimaSekli.Name = "txtTasimaSekli"
        '
        'IF_frmStokBelge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnKAPAT
        Me.ClientSize = New System.Drawing.Size(1008, 539)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1024, 578)
        Me.Name = "IF_frmStokBelge"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.FATURAGRIDCONTROL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FATURAGRIDVIEW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStokSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMiktar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBirimSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatirSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPersonelSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtAltIskTutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToplamKalemIskOran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToplamKalemIskTutar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltMasraf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAltIskOran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenelToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToplamKDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAraToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtToplamIskonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnaToplam.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TXT_ALTACIKLAMA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtIslemTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVergiTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurORJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeSeri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeSeri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEvrakTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeTarihi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeTarihi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeTarihi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurEX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOK3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOK2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOK1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParaBirimi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersonelAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSube.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIrsaliyeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBelgeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCariKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCariAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.txtTeslimSarti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTasimaSekli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#End Region

End Class
