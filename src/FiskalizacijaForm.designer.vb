Partial Class FiskalizacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FiskalizacijaForm))
		Me.GControl = New DevExpress.XtraGrid.GridControl()
		Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.cm_CRM = New System.Windows.Forms.ToolStripMenuItem()
		Me.cm_NoviTehnicki = New System.Windows.Forms.ToolStripMenuItem()
		Me.cm_IzmjeniCRM = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
		Me.cm_copyIBFU = New System.Windows.Forms.ToolStripMenuItem()
		Me.cm_copyPARTNER = New System.Windows.Forms.ToolStripMenuItem()
		Me.cm_copyUGOVOR = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
		Me.cm_Kartica = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
		Me.cm_Folder = New System.Windows.Forms.ToolStripMenuItem()
		Me.cm_FolderOtkaz = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
		Me.cm_Historija = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
		Me.cm_KreirajFolder = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
		Me.cm_KreirajFolderNN14 = New System.Windows.Forms.ToolStripMenuItem()
		Me.cm_KreirajFolderNN19 = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
		Me.cm_KreirajFolderNO14 = New System.Windows.Forms.ToolStripMenuItem()
		Me.cm_KreirajFolderNO19 = New System.Windows.Forms.ToolStripMenuItem()
		Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colBoja = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colIBFU = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colMJESTO = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colUGOVOR = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDAT_FIS = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDAT_DEF = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colNAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colUSERNAME = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colI = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colP = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colU = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTEH_DP = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTEH_DANI = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTMP_DANI = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTEH_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTEH_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colRBRP = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTEH_BOJA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colTEH_ID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colSERVISNAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colSERVISDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPRIORITET = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
		Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
		Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
		Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
		Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
		Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
		Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
		Me.xTC = New DevExpress.XtraTab.XtraTabControl()
		Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.txtPrioritet = New DevExpress.XtraEditors.TextEdit()
		Me.deServisDatum = New DevExpress.XtraEditors.DateEdit()
		Me.lblServis = New DevExpress.XtraEditors.LabelControl()
		Me.txtServisNapomena = New DevExpress.XtraEditors.TextEdit()
		Me.txtRBRP = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.GC2 = New DevExpress.XtraGrid.GridControl()
		Me.GV2 = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colSIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colVRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colIBFU2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colNapomena2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
		Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
		Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
		Me.cboStatus = New DevExpress.XtraEditors.LookUpEdit()
		Me.lblDatumDefiskalizacije = New DevExpress.XtraEditors.LabelControl()
		Me.deDatumDefiskalizacije = New DevExpress.XtraEditors.DateEdit()
		Me.lblDatumFiskalizacije = New DevExpress.XtraEditors.LabelControl()
		Me.deDatumFiskalizacije = New DevExpress.XtraEditors.DateEdit()
		Me.lblUgovor = New DevExpress.XtraEditors.LabelControl()
		Me.txtUgovor = New DevExpress.XtraEditors.TextEdit()
		Me.lblMjesto = New DevExpress.XtraEditors.LabelControl()
		Me.txtMjesto = New DevExpress.XtraEditors.TextEdit()
		Me.lblIBFU = New DevExpress.XtraEditors.LabelControl()
		Me.txtIBFU = New DevExpress.XtraEditors.TextEdit()
		Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
		Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
		Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
		Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
		Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
		Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
		CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.cm.SuspendLayout()
		CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.xTC.SuspendLayout()
		Me.xTP1.SuspendLayout()
		CType(Me.txtPrioritet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deServisDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deServisDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtServisNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRBRP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GC2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GV2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deDatumDefiskalizacije.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deDatumDefiskalizacije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deDatumFiskalizacije.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.deDatumFiskalizacije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtUgovor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMjesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtIBFU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GControl
		'
		Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GControl.ContextMenuStrip = Me.cm
		Me.GControl.Location = New System.Drawing.Point(12, 12)
		Me.GControl.MainView = Me.GView
		Me.GControl.Name = "GControl"
		Me.GControl.Size = New System.Drawing.Size(810, 617)
		Me.GControl.TabIndex = 1
		Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
		'
		'cm
		'
		Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_CRM, Me.cm_NoviTehnicki, Me.cm_IzmjeniCRM, Me.ToolStripMenuItem1, Me.cm_copyIBFU, Me.cm_copyPARTNER, Me.cm_copyUGOVOR, Me.ToolStripMenuItem2, Me.cm_Kartica, Me.ToolStripMenuItem3, Me.cm_Folder, Me.cm_FolderOtkaz, Me.ToolStripMenuItem5, Me.cm_Historija, Me.ToolStripMenuItem4, Me.cm_KreirajFolder, Me.ToolStripMenuItem6, Me.cm_KreirajFolderNN14, Me.cm_KreirajFolderNN19, Me.ToolStripMenuItem7, Me.cm_KreirajFolderNO14, Me.cm_KreirajFolderNO19})
		Me.cm.Name = "cm"
		Me.cm.Size = New System.Drawing.Size(289, 376)
		'
		'cm_CRM
		'
		Me.cm_CRM.Image = CType(resources.GetObject("cm_CRM.Image"), System.Drawing.Image)
		Me.cm_CRM.Name = "cm_CRM"
		Me.cm_CRM.Size = New System.Drawing.Size(288, 22)
		Me.cm_CRM.Text = "CRM"
		'
		'cm_NoviTehnicki
		'
		Me.cm_NoviTehnicki.Image = CType(resources.GetObject("cm_NoviTehnicki.Image"), System.Drawing.Image)
		Me.cm_NoviTehnicki.Name = "cm_NoviTehnicki"
		Me.cm_NoviTehnicki.Size = New System.Drawing.Size(288, 22)
		Me.cm_NoviTehnicki.Text = "Novi CRM"
		'
		'cm_IzmjeniCRM
		'
		Me.cm_IzmjeniCRM.Image = CType(resources.GetObject("cm_IzmjeniCRM.Image"), System.Drawing.Image)
		Me.cm_IzmjeniCRM.Name = "cm_IzmjeniCRM"
		Me.cm_IzmjeniCRM.Size = New System.Drawing.Size(288, 22)
		Me.cm_IzmjeniCRM.Text = "Izmjeni CRM"
		'
		'ToolStripMenuItem1
		'
		Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
		Me.ToolStripMenuItem1.Size = New System.Drawing.Size(285, 6)
		'
		'cm_copyIBFU
		'
		Me.cm_copyIBFU.Image = CType(resources.GetObject("cm_copyIBFU.Image"), System.Drawing.Image)
		Me.cm_copyIBFU.Name = "cm_copyIBFU"
		Me.cm_copyIBFU.Size = New System.Drawing.Size(288, 22)
		Me.cm_copyIBFU.Text = "Filter IBFU"
		'
		'cm_copyPARTNER
		'
		Me.cm_copyPARTNER.Image = CType(resources.GetObject("cm_copyPARTNER.Image"), System.Drawing.Image)
		Me.cm_copyPARTNER.Name = "cm_copyPARTNER"
		Me.cm_copyPARTNER.Size = New System.Drawing.Size(288, 22)
		Me.cm_copyPARTNER.Text = "Filter PARTNER"
		'
		'cm_copyUGOVOR
		'
		Me.cm_copyUGOVOR.Image = CType(resources.GetObject("cm_copyUGOVOR.Image"), System.Drawing.Image)
		Me.cm_copyUGOVOR.Name = "cm_copyUGOVOR"
		Me.cm_copyUGOVOR.Size = New System.Drawing.Size(288, 22)
		Me.cm_copyUGOVOR.Text = "Filter UGOVOR"
		'
		'ToolStripMenuItem2
		'
		Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
		Me.ToolStripMenuItem2.Size = New System.Drawing.Size(285, 6)
		'
		'cm_Kartica
		'
		Me.cm_Kartica.Image = CType(resources.GetObject("cm_Kartica.Image"), System.Drawing.Image)
		Me.cm_Kartica.Name = "cm_Kartica"
		Me.cm_Kartica.Size = New System.Drawing.Size(288, 22)
		Me.cm_Kartica.Text = "Kartica Kupca"
		'
		'ToolStripMenuItem3
		'
		Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
		Me.ToolStripMenuItem3.Size = New System.Drawing.Size(285, 6)
		'
		'cm_Folder
		'
		Me.cm_Folder.Image = CType(resources.GetObject("cm_Folder.Image"), System.Drawing.Image)
		Me.cm_Folder.Name = "cm_Folder"
		Me.cm_Folder.Size = New System.Drawing.Size(288, 22)
		Me.cm_Folder.Text = "Folder DOKUMENTACIJE"
		'
		'cm_FolderOtkaz
		'
		Me.cm_FolderOtkaz.Image = CType(resources.GetObject("cm_FolderOtkaz.Image"), System.Drawing.Image)
		Me.cm_FolderOtkaz.Name = "cm_FolderOtkaz"
		Me.cm_FolderOtkaz.Size = New System.Drawing.Size(288, 22)
		Me.cm_FolderOtkaz.Text = "Folder Otkaz"
		'
		'ToolStripMenuItem5
		'
		Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
		Me.ToolStripMenuItem5.Size = New System.Drawing.Size(285, 6)
		'
		'cm_Historija
		'
		Me.cm_Historija.Image = CType(resources.GetObject("cm_Historija.Image"), System.Drawing.Image)
		Me.cm_Historija.Name = "cm_Historija"
		Me.cm_Historija.Size = New System.Drawing.Size(288, 22)
		Me.cm_Historija.Text = "Histroija Servisa"
		'
		'ToolStripMenuItem4
		'
		Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
		Me.ToolStripMenuItem4.Size = New System.Drawing.Size(285, 6)
		'
		'cm_KreirajFolder
		'
		Me.cm_KreirajFolder.Image = CType(resources.GetObject("cm_KreirajFolder.Image"), System.Drawing.Image)
		Me.cm_KreirajFolder.Name = "cm_KreirajFolder"
		Me.cm_KreirajFolder.Size = New System.Drawing.Size(288, 22)
		Me.cm_KreirajFolder.Text = "Kreiraj Folder (Staro)"
		'
		'ToolStripMenuItem6
		'
		Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
		Me.ToolStripMenuItem6.Size = New System.Drawing.Size(285, 6)
		'
		'cm_KreirajFolderNN14
		'
		Me.cm_KreirajFolderNN14.Image = CType(resources.GetObject("cm_KreirajFolderNN14.Image"), System.Drawing.Image)
		Me.cm_KreirajFolderNN14.Name = "cm_KreirajFolderNN14"
		Me.cm_KreirajFolderNN14.Size = New System.Drawing.Size(288, 22)
		Me.cm_KreirajFolderNN14.Text = "Kreiraj Folder (Neograničeno 14 KM)"
		'
		'cm_KreirajFolderNN19
		'
		Me.cm_KreirajFolderNN19.Image = CType(resources.GetObject("cm_KreirajFolderNN19.Image"), System.Drawing.Image)
		Me.cm_KreirajFolderNN19.Name = "cm_KreirajFolderNN19"
		Me.cm_KreirajFolderNN19.Size = New System.Drawing.Size(288, 22)
		Me.cm_KreirajFolderNN19.Text = "Kreiraj Folder (Neograničeno 19 KM)"
		'
		'ToolStripMenuItem7
		'
		Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
		Me.ToolStripMenuItem7.Size = New System.Drawing.Size(285, 6)
		'
		'cm_KreirajFolderNO14
		'
		Me.cm_KreirajFolderNO14.Image = CType(resources.GetObject("cm_KreirajFolderNO14.Image"), System.Drawing.Image)
		Me.cm_KreirajFolderNO14.Name = "cm_KreirajFolderNO14"
		Me.cm_KreirajFolderNO14.Size = New System.Drawing.Size(288, 22)
		Me.cm_KreirajFolderNO14.Text = "Kreiraj Folder (Ograničeno 1 god. 14 KM)"
		'
		'cm_KreirajFolderNO19
		'
		Me.cm_KreirajFolderNO19.Image = CType(resources.GetObject("cm_KreirajFolderNO19.Image"), System.Drawing.Image)
		Me.cm_KreirajFolderNO19.Name = "cm_KreirajFolderNO19"
		Me.cm_KreirajFolderNO19.Size = New System.Drawing.Size(288, 22)
		Me.cm_KreirajFolderNO19.Text = "Kreiraj Folder (Ograničeno 1 god. 19 KM)"
		'
		'GView
		'
		Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBoja, Me.colID, Me.colPARTNER, Me.colP_NAZIV, Me.colG_GRADIME, Me.colIBFU, Me.colMJESTO, Me.colUGOVOR, Me.colDAT_FIS, Me.colDAT_DEF, Me.colSTATUS, Me.colNAPOMENA, Me.colUSERNAME, Me.colDATUM_VRIJEME, Me.colI, Me.colP, Me.colU, Me.colTEH_DP, Me.colTEH_DANI, Me.colTMP_DANI, Me.colTEH_STATUS, Me.colTEH_DATUM, Me.colRBRP, Me.colTEH_BOJA, Me.colTEH_ID, Me.colSERVISNAPOMENA, Me.colSERVISDATUM, Me.colPRIORITET})
		Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
		Me.GView.GridControl = Me.GControl
		Me.GView.Name = "GView"
		Me.GView.OptionsBehavior.ReadOnly = True
		Me.GView.OptionsCustomization.AllowGroup = False
		Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
		Me.GView.OptionsLayout.StoreAllOptions = True
		Me.GView.OptionsLayout.StoreAppearance = True
		Me.GView.OptionsView.ShowAutoFilterRow = True
		Me.GView.OptionsView.ShowFooter = True
		Me.GView.OptionsView.ShowGroupPanel = False
		Me.GView.OptionsView.ShowIndicator = False
		'
		'colBoja
		'
		Me.colBoja.FieldName = "BOJA"
		Me.colBoja.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
		Me.colBoja.MaxWidth = 20
		Me.colBoja.Name = "colBoja"
		Me.colBoja.OptionsColumn.AllowEdit = False
		Me.colBoja.OptionsColumn.AllowFocus = False
		Me.colBoja.OptionsColumn.FixedWidth = True
		Me.colBoja.Visible = True
		Me.colBoja.VisibleIndex = 0
		Me.colBoja.Width = 20
		'
		'colID
		'
		Me.colID.Caption = "ID"
		Me.colID.FieldName = "ID"
		Me.colID.Name = "colID"
		Me.colID.OptionsColumn.AllowEdit = False
		Me.colID.OptionsColumn.AllowFocus = False
		Me.colID.OptionsColumn.ShowInCustomizationForm = False
		Me.colID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "ID", "{0}")})
		Me.colID.Width = 20
		'
		'colPARTNER
		'
		Me.colPARTNER.Caption = "Partner#"
		Me.colPARTNER.FieldName = "PARTNER"
		Me.colPARTNER.Name = "colPARTNER"
		Me.colPARTNER.OptionsColumn.AllowEdit = False
		Me.colPARTNER.OptionsColumn.AllowFocus = False
		Me.colPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colPARTNER.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colPARTNER.Visible = True
		Me.colPARTNER.VisibleIndex = 1
		Me.colPARTNER.Width = 20
		'
		'colP_NAZIV
		'
		Me.colP_NAZIV.Caption = "Naziv"
		Me.colP_NAZIV.FieldName = "P_NAZIV"
		Me.colP_NAZIV.Name = "colP_NAZIV"
		Me.colP_NAZIV.OptionsColumn.AllowEdit = False
		Me.colP_NAZIV.OptionsColumn.AllowFocus = False
		Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colP_NAZIV.Visible = True
		Me.colP_NAZIV.VisibleIndex = 2
		Me.colP_NAZIV.Width = 46
		'
		'colG_GRADIME
		'
		Me.colG_GRADIME.Caption = "Grad"
		Me.colG_GRADIME.FieldName = "G_GRADIME"
		Me.colG_GRADIME.Name = "colG_GRADIME"
		Me.colG_GRADIME.OptionsColumn.AllowEdit = False
		Me.colG_GRADIME.OptionsColumn.AllowFocus = False
		Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colG_GRADIME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colG_GRADIME.Visible = True
		Me.colG_GRADIME.VisibleIndex = 3
		Me.colG_GRADIME.Width = 28
		'
		'colIBFU
		'
		Me.colIBFU.Caption = "IBFU"
		Me.colIBFU.FieldName = "IBFU"
		Me.colIBFU.Name = "colIBFU"
		Me.colIBFU.OptionsColumn.AllowEdit = False
		Me.colIBFU.OptionsColumn.AllowFocus = False
		Me.colIBFU.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colIBFU.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colIBFU.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "IBFU", "{0}")})
		Me.colIBFU.Visible = True
		Me.colIBFU.VisibleIndex = 4
		Me.colIBFU.Width = 20
		'
		'colMJESTO
		'
		Me.colMJESTO.Caption = "Mjesto Instalacije"
		Me.colMJESTO.FieldName = "MJESTO"
		Me.colMJESTO.Name = "colMJESTO"
		Me.colMJESTO.OptionsColumn.AllowEdit = False
		Me.colMJESTO.OptionsColumn.AllowFocus = False
		Me.colMJESTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colMJESTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colMJESTO.Visible = True
		Me.colMJESTO.VisibleIndex = 5
		Me.colMJESTO.Width = 46
		'
		'colUGOVOR
		'
		Me.colUGOVOR.Caption = "Ugovor"
		Me.colUGOVOR.FieldName = "UGOVOR"
		Me.colUGOVOR.Name = "colUGOVOR"
		Me.colUGOVOR.OptionsColumn.AllowEdit = False
		Me.colUGOVOR.OptionsColumn.AllowFocus = False
		Me.colUGOVOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colUGOVOR.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colUGOVOR.Visible = True
		Me.colUGOVOR.VisibleIndex = 6
		Me.colUGOVOR.Width = 20
		'
		'colDAT_FIS
		'
		Me.colDAT_FIS.AppearanceCell.Options.UseTextOptions = True
		Me.colDAT_FIS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colDAT_FIS.AppearanceHeader.Options.UseTextOptions = True
		Me.colDAT_FIS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colDAT_FIS.Caption = "Datum Fiskalizacije"
		Me.colDAT_FIS.DisplayFormat.FormatString = "d"
		Me.colDAT_FIS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.colDAT_FIS.FieldName = "DAT_FIS"
		Me.colDAT_FIS.Name = "colDAT_FIS"
		Me.colDAT_FIS.OptionsColumn.AllowEdit = False
		Me.colDAT_FIS.OptionsColumn.AllowFocus = False
		Me.colDAT_FIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colDAT_FIS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
		Me.colDAT_FIS.Visible = True
		Me.colDAT_FIS.VisibleIndex = 7
		Me.colDAT_FIS.Width = 21
		'
		'colDAT_DEF
		'
		Me.colDAT_DEF.AppearanceCell.Options.UseTextOptions = True
		Me.colDAT_DEF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colDAT_DEF.AppearanceHeader.Options.UseTextOptions = True
		Me.colDAT_DEF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colDAT_DEF.Caption = "Datum Def/Prosljeđen"
		Me.colDAT_DEF.DisplayFormat.FormatString = "d"
		Me.colDAT_DEF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.colDAT_DEF.FieldName = "DAT_DEF"
		Me.colDAT_DEF.Name = "colDAT_DEF"
		Me.colDAT_DEF.OptionsColumn.AllowEdit = False
		Me.colDAT_DEF.OptionsColumn.AllowFocus = False
		Me.colDAT_DEF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colDAT_DEF.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
		Me.colDAT_DEF.Visible = True
		Me.colDAT_DEF.VisibleIndex = 8
		Me.colDAT_DEF.Width = 21
		'
		'colSTATUS
		'
		Me.colSTATUS.Caption = "Status"
		Me.colSTATUS.FieldName = "STATUS"
		Me.colSTATUS.Name = "colSTATUS"
		Me.colSTATUS.OptionsColumn.AllowEdit = False
		Me.colSTATUS.OptionsColumn.AllowFocus = False
		Me.colSTATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colSTATUS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colSTATUS.Visible = True
		Me.colSTATUS.VisibleIndex = 9
		Me.colSTATUS.Width = 21
		'
		'colNAPOMENA
		'
		Me.colNAPOMENA.Caption = "Napomena"
		Me.colNAPOMENA.FieldName = "NAPOMENA"
		Me.colNAPOMENA.Name = "colNAPOMENA"
		Me.colNAPOMENA.OptionsColumn.AllowEdit = False
		Me.colNAPOMENA.OptionsColumn.AllowFocus = False
		Me.colNAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colNAPOMENA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colNAPOMENA.Visible = True
		Me.colNAPOMENA.VisibleIndex = 10
		'
		'colUSERNAME
		'
		Me.colUSERNAME.Caption = "Korisnik"
		Me.colUSERNAME.FieldName = "USERNAME"
		Me.colUSERNAME.Name = "colUSERNAME"
		Me.colUSERNAME.OptionsColumn.AllowEdit = False
		Me.colUSERNAME.OptionsColumn.AllowFocus = False
		Me.colUSERNAME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colUSERNAME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colUSERNAME.Width = 37
		'
		'colDATUM_VRIJEME
		'
		Me.colDATUM_VRIJEME.Caption = "Datum_Vrijeme"
		Me.colDATUM_VRIJEME.FieldName = "DATUM_VRIJEME"
		Me.colDATUM_VRIJEME.Name = "colDATUM_VRIJEME"
		Me.colDATUM_VRIJEME.OptionsColumn.AllowEdit = False
		Me.colDATUM_VRIJEME.OptionsColumn.AllowFocus = False
		Me.colDATUM_VRIJEME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colDATUM_VRIJEME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
		Me.colDATUM_VRIJEME.Width = 34
		'
		'colI
		'
		Me.colI.AppearanceCell.Options.UseTextOptions = True
		Me.colI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colI.AppearanceHeader.Options.UseTextOptions = True
		Me.colI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colI.Caption = "I"
		Me.colI.FieldName = "I"
		Me.colI.Name = "colI"
		Me.colI.OptionsColumn.AllowEdit = False
		Me.colI.OptionsColumn.AllowFocus = False
		Me.colI.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colI.Width = 24
		'
		'colP
		'
		Me.colP.AppearanceCell.Options.UseTextOptions = True
		Me.colP.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colP.AppearanceHeader.Options.UseTextOptions = True
		Me.colP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colP.Caption = "P"
		Me.colP.FieldName = "P"
		Me.colP.Name = "colP"
		Me.colP.OptionsColumn.AllowEdit = False
		Me.colP.OptionsColumn.AllowFocus = False
		Me.colP.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colP.Width = 24
		'
		'colU
		'
		Me.colU.AppearanceCell.Options.UseTextOptions = True
		Me.colU.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colU.AppearanceHeader.Options.UseTextOptions = True
		Me.colU.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colU.Caption = "U"
		Me.colU.FieldName = "U"
		Me.colU.Name = "colU"
		Me.colU.OptionsColumn.AllowEdit = False
		Me.colU.OptionsColumn.AllowFocus = False
		Me.colU.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colU.Width = 29
		'
		'colTEH_DP
		'
		Me.colTEH_DP.Caption = "TP Dospjeva"
		Me.colTEH_DP.DisplayFormat.FormatString = "d"
		Me.colTEH_DP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.colTEH_DP.FieldName = "TEH_DP"
		Me.colTEH_DP.Name = "colTEH_DP"
		Me.colTEH_DP.OptionsColumn.AllowEdit = False
		Me.colTEH_DP.OptionsColumn.AllowFocus = False
		Me.colTEH_DP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colTEH_DP.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
		Me.colTEH_DP.Visible = True
		Me.colTEH_DP.VisibleIndex = 11
		Me.colTEH_DP.Width = 60
		'
		'colTEH_DANI
		'
		Me.colTEH_DANI.Caption = "TP Dana"
		Me.colTEH_DANI.FieldName = "TEH_DANI"
		Me.colTEH_DANI.Name = "colTEH_DANI"
		Me.colTEH_DANI.OptionsColumn.AllowEdit = False
		Me.colTEH_DANI.OptionsColumn.AllowFocus = False
		Me.colTEH_DANI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colTEH_DANI.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colTEH_DANI.Visible = True
		Me.colTEH_DANI.VisibleIndex = 12
		Me.colTEH_DANI.Width = 37
		'
		'colTMP_DANI
		'
		Me.colTMP_DANI.Caption = "Tmp Dani"
		Me.colTMP_DANI.FieldName = "TMP_DANI"
		Me.colTMP_DANI.Name = "colTMP_DANI"
		Me.colTMP_DANI.OptionsColumn.AllowEdit = False
		Me.colTMP_DANI.OptionsColumn.AllowFocus = False
		Me.colTMP_DANI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colTMP_DANI.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colTMP_DANI.Width = 40
		'
		'colTEH_STATUS
		'
		Me.colTEH_STATUS.Caption = "TP Status"
		Me.colTEH_STATUS.FieldName = "TEH_STATUS"
		Me.colTEH_STATUS.Name = "colTEH_STATUS"
		Me.colTEH_STATUS.OptionsColumn.AllowEdit = False
		Me.colTEH_STATUS.OptionsColumn.AllowFocus = False
		Me.colTEH_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colTEH_STATUS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colTEH_STATUS.Visible = True
		Me.colTEH_STATUS.VisibleIndex = 13
		Me.colTEH_STATUS.Width = 46
		'
		'colTEH_DATUM
		'
		Me.colTEH_DATUM.Caption = "TP Datum"
		Me.colTEH_DATUM.DisplayFormat.FormatString = "d"
		Me.colTEH_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.colTEH_DATUM.FieldName = "TEH_DATUM"
		Me.colTEH_DATUM.Name = "colTEH_DATUM"
		Me.colTEH_DATUM.OptionsColumn.AllowEdit = False
		Me.colTEH_DATUM.OptionsColumn.AllowFocus = False
		Me.colTEH_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colTEH_DATUM.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
		Me.colTEH_DATUM.Visible = True
		Me.colTEH_DATUM.VisibleIndex = 14
		Me.colTEH_DATUM.Width = 46
		'
		'colRBRP
		'
		Me.colRBRP.Caption = "RBrP"
		Me.colRBRP.FieldName = "RBRP"
		Me.colRBRP.Name = "colRBRP"
		Me.colRBRP.OptionsColumn.AllowEdit = False
		Me.colRBRP.OptionsColumn.AllowFocus = False
		Me.colRBRP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colRBRP.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colRBRP.Visible = True
		Me.colRBRP.VisibleIndex = 15
		Me.colRBRP.Width = 36
		'
		'colTEH_BOJA
		'
		Me.colTEH_BOJA.AppearanceCell.Options.UseTextOptions = True
		Me.colTEH_BOJA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colTEH_BOJA.AppearanceHeader.Options.UseTextOptions = True
		Me.colTEH_BOJA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colTEH_BOJA.Caption = "TP"
		Me.colTEH_BOJA.FieldName = "TEH_BOJA"
		Me.colTEH_BOJA.Name = "colTEH_BOJA"
		Me.colTEH_BOJA.OptionsColumn.AllowEdit = False
		Me.colTEH_BOJA.OptionsColumn.AllowFocus = False
		Me.colTEH_BOJA.OptionsColumn.FixedWidth = True
		Me.colTEH_BOJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colTEH_BOJA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colTEH_BOJA.Visible = True
		Me.colTEH_BOJA.VisibleIndex = 16
		Me.colTEH_BOJA.Width = 20
		'
		'colTEH_ID
		'
		Me.colTEH_ID.Caption = "CRM_ID"
		Me.colTEH_ID.FieldName = "TEH_ID"
		Me.colTEH_ID.Name = "colTEH_ID"
		Me.colTEH_ID.OptionsColumn.AllowEdit = False
		Me.colTEH_ID.OptionsColumn.AllowFocus = False
		'
		'colSERVISNAPOMENA
		'
		Me.colSERVISNAPOMENA.Caption = "Servis Napomena"
		Me.colSERVISNAPOMENA.FieldName = "SERVISNAPOMENA"
		Me.colSERVISNAPOMENA.Name = "colSERVISNAPOMENA"
		Me.colSERVISNAPOMENA.OptionsColumn.AllowEdit = False
		Me.colSERVISNAPOMENA.OptionsColumn.AllowFocus = False
		Me.colSERVISNAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colSERVISNAPOMENA.Visible = True
		Me.colSERVISNAPOMENA.VisibleIndex = 17
		'
		'colSERVISDATUM
		'
		Me.colSERVISDATUM.Caption = "Servis Datum"
		Me.colSERVISDATUM.DisplayFormat.FormatString = "d"
		Me.colSERVISDATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.colSERVISDATUM.FieldName = "SERVISDATUM"
		Me.colSERVISDATUM.Name = "colSERVISDATUM"
		Me.colSERVISDATUM.OptionsColumn.AllowEdit = False
		Me.colSERVISDATUM.OptionsColumn.AllowFocus = False
		Me.colSERVISDATUM.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
		Me.colSERVISDATUM.Visible = True
		Me.colSERVISDATUM.VisibleIndex = 18
		'
		'colPRIORITET
		'
		Me.colPRIORITET.Caption = "Prioritet"
		Me.colPRIORITET.FieldName = "PRIORITET"
		Me.colPRIORITET.Name = "colPRIORITET"
		Me.colPRIORITET.OptionsColumn.AllowEdit = False
		Me.colPRIORITET.OptionsColumn.AllowFocus = False
		Me.colPRIORITET.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colPRIORITET.Visible = True
		Me.colPRIORITET.VisibleIndex = 19
		'
		'btnNovi
		'
		Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnNovi.Location = New System.Drawing.Point(836, 445)
		Me.btnNovi.Name = "btnNovi"
		Me.btnNovi.Size = New System.Drawing.Size(96, 32)
		Me.btnNovi.TabIndex = 101
		Me.btnNovi.Text = "Novi"
		'
		'btnIzmjeni
		'
		Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnIzmjeni.Location = New System.Drawing.Point(836, 483)
		Me.btnIzmjeni.Name = "btnIzmjeni"
		Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
		Me.btnIzmjeni.TabIndex = 102
		Me.btnIzmjeni.Text = "Izmjeni"
		'
		'btnBrisi
		'
		Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnBrisi.Location = New System.Drawing.Point(836, 521)
		Me.btnBrisi.Name = "btnBrisi"
		Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
		Me.btnBrisi.TabIndex = 103
		Me.btnBrisi.Text = "Briši"
		'
		'btnPrintaj
		'
		Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnPrintaj.Location = New System.Drawing.Point(836, 559)
		Me.btnPrintaj.Name = "btnPrintaj"
		Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
		Me.btnPrintaj.TabIndex = 104
		Me.btnPrintaj.Text = "Printaj"
		'
		'btnIzlaz
		'
		Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnIzlaz.Appearance.Options.UseTextOptions = True
		Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnIzlaz.Location = New System.Drawing.Point(836, 599)
		Me.btnIzlaz.Name = "btnIzlaz"
		Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
		Me.btnIzlaz.TabIndex = 105
		Me.btnIzlaz.Text = "Izlaz"
		'
		'PictureEdit1
		'
		Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
		Me.PictureEdit1.Location = New System.Drawing.Point(855, 12)
		Me.PictureEdit1.Name = "PictureEdit1"
		Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
		Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.PictureEdit1.Properties.ShowMenu = False
		Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
		Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
		Me.PictureEdit1.TabIndex = 11
		'
		'cboOpcije
		'
		Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboOpcije.EnterMoveNextControl = True
		Me.cboOpcije.Location = New System.Drawing.Point(896, 82)
		Me.cboOpcije.Name = "cboOpcije"
		Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
		Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
		Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cboOpcije.Properties.DropDownRows = 15
		Me.cboOpcije.Properties.NullText = ""
		Me.cboOpcije.Properties.ShowFooter = False
		Me.cboOpcije.Properties.ShowHeader = False
		Me.cboOpcije.Properties.ShowLines = False
		Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
		Me.cboOpcije.TabIndex = 12
		'
		'xTC
		'
		Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.xTC.Location = New System.Drawing.Point(60, 60)
		Me.xTC.Name = "xTC"
		Me.xTC.SelectedTabPage = Me.xTP1
		Me.xTC.Size = New System.Drawing.Size(810, 617)
		Me.xTC.TabIndex = 13
		Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
		Me.xTC.TabStop = False
		Me.xTC.Visible = False
		'
		'xTP1
		'
		Me.xTP1.Controls.Add(Me.LabelControl2)
		Me.xTP1.Controls.Add(Me.txtPrioritet)
		Me.xTP1.Controls.Add(Me.deServisDatum)
		Me.xTP1.Controls.Add(Me.lblServis)
		Me.xTP1.Controls.Add(Me.txtServisNapomena)
		Me.xTP1.Controls.Add(Me.txtRBRP)
		Me.xTP1.Controls.Add(Me.LabelControl1)
		Me.xTP1.Controls.Add(Me.GC2)
		Me.xTP1.Controls.Add(Me.lblNapomena)
		Me.xTP1.Controls.Add(Me.txtNapomena)
		Me.xTP1.Controls.Add(Me.lblStatus)
		Me.xTP1.Controls.Add(Me.cboStatus)
		Me.xTP1.Controls.Add(Me.lblDatumDefiskalizacije)
		Me.xTP1.Controls.Add(Me.deDatumDefiskalizacije)
		Me.xTP1.Controls.Add(Me.lblDatumFiskalizacije)
		Me.xTP1.Controls.Add(Me.deDatumFiskalizacije)
		Me.xTP1.Controls.Add(Me.lblUgovor)
		Me.xTP1.Controls.Add(Me.txtUgovor)
		Me.xTP1.Controls.Add(Me.lblMjesto)
		Me.xTP1.Controls.Add(Me.txtMjesto)
		Me.xTP1.Controls.Add(Me.lblIBFU)
		Me.xTP1.Controls.Add(Me.txtIBFU)
		Me.xTP1.Controls.Add(Me.lbnPartner)
		Me.xTP1.Controls.Add(Me.txtPartner)
		Me.xTP1.Controls.Add(Me.lblPartner)
		Me.xTP1.Name = "xTP1"
		Me.xTP1.Size = New System.Drawing.Size(808, 592)
		Me.xTP1.Text = "Uređaj"
		'
		'LabelControl2
		'
		Me.LabelControl2.Location = New System.Drawing.Point(66, 257)
		Me.LabelControl2.Name = "LabelControl2"
		Me.LabelControl2.Size = New System.Drawing.Size(38, 13)
		Me.LabelControl2.TabIndex = 24
		Me.LabelControl2.Text = "Prioritet"
		'
		'txtPrioritet
		'
		Me.txtPrioritet.EditValue = ""
		Me.txtPrioritet.EnterMoveNextControl = True
		Me.txtPrioritet.Location = New System.Drawing.Point(196, 254)
		Me.txtPrioritet.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtPrioritet.Name = "txtPrioritet"
		Me.txtPrioritet.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtPrioritet.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtPrioritet.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtPrioritet.Properties.MaxLength = 10
		Me.txtPrioritet.Size = New System.Drawing.Size(125, 20)
		Me.txtPrioritet.TabIndex = 13
		'
		'deServisDatum
		'
		Me.deServisDatum.EditValue = Nothing
		Me.deServisDatum.EnterMoveNextControl = True
		Me.deServisDatum.Location = New System.Drawing.Point(556, 228)
		Me.deServisDatum.Name = "deServisDatum"
		Me.deServisDatum.Properties.Appearance.Options.UseTextOptions = True
		Me.deServisDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.deServisDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.deServisDatum.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.deServisDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.deServisDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.deServisDatum.Properties.Mask.EditMask = ""
		Me.deServisDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
		Me.deServisDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
		Me.deServisDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 54, 54, 0)
		Me.deServisDatum.Size = New System.Drawing.Size(127, 20)
		Me.deServisDatum.TabIndex = 12
		'
		'lblServis
		'
		Me.lblServis.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
		Me.lblServis.Appearance.Options.UseFont = True
		Me.lblServis.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblServis.Location = New System.Drawing.Point(66, 231)
		Me.lblServis.Name = "lblServis"
		Me.lblServis.Size = New System.Drawing.Size(64, 13)
		Me.lblServis.TabIndex = 23
		Me.lblServis.Text = "Servis/Datum"
		'
		'txtServisNapomena
		'
		Me.txtServisNapomena.EditValue = ""
		Me.txtServisNapomena.EnterMoveNextControl = True
		Me.txtServisNapomena.Location = New System.Drawing.Point(196, 228)
		Me.txtServisNapomena.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtServisNapomena.Name = "txtServisNapomena"
		Me.txtServisNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtServisNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtServisNapomena.Properties.MaxLength = 500
		Me.txtServisNapomena.Size = New System.Drawing.Size(355, 20)
		Me.txtServisNapomena.TabIndex = 10
		'
		'txtRBRP
		'
		Me.txtRBRP.EditValue = ""
		Me.txtRBRP.EnterMoveNextControl = True
		Me.txtRBRP.Location = New System.Drawing.Point(556, 202)
		Me.txtRBRP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtRBRP.Name = "txtRBRP"
		Me.txtRBRP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtRBRP.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtRBRP.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtRBRP.Properties.MaxLength = 5
		Me.txtRBRP.Size = New System.Drawing.Size(125, 20)
		Me.txtRBRP.TabIndex = 9
		'
		'LabelControl1
		'
		Me.LabelControl1.Location = New System.Drawing.Point(556, 183)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(62, 13)
		Me.LabelControl1.TabIndex = 20
		Me.LabelControl1.Text = "RBR Prekida:"
		'
		'GC2
		'
		Me.GC2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GC2.Location = New System.Drawing.Point(20, 281)
		Me.GC2.MainView = Me.GV2
		Me.GC2.Name = "GC2"
		Me.GC2.Size = New System.Drawing.Size(765, 299)
		Me.GC2.TabIndex = 20
		Me.GC2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV2})
		'
		'GV2
		'
		Me.GV2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSIFRA, Me.colVRSTA, Me.colIBFU2, Me.colDATUM, Me.colNapomena2})
		Me.GV2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
		Me.GV2.GridControl = Me.GC2
		Me.GV2.Name = "GV2"
		Me.GV2.OptionsCustomization.AllowGroup = False
		Me.GV2.OptionsFilter.AllowFilterEditor = False
		Me.GV2.OptionsLayout.StoreAllOptions = True
		Me.GV2.OptionsLayout.StoreAppearance = True
		Me.GV2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GV2.OptionsView.ShowGroupPanel = False
		Me.GV2.OptionsView.ShowIndicator = False
		'
		'colSIFRA
		'
		Me.colSIFRA.Caption = "Šifra"
		Me.colSIFRA.FieldName = "SIFRA"
		Me.colSIFRA.Name = "colSIFRA"
		Me.colSIFRA.OptionsColumn.AllowEdit = False
		Me.colSIFRA.OptionsColumn.AllowFocus = False
		Me.colSIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colSIFRA.Visible = True
		Me.colSIFRA.VisibleIndex = 0
		Me.colSIFRA.Width = 110
		'
		'colVRSTA
		'
		Me.colVRSTA.Caption = "Vrsta"
		Me.colVRSTA.FieldName = "VRSTA"
		Me.colVRSTA.Name = "colVRSTA"
		Me.colVRSTA.OptionsColumn.AllowEdit = False
		Me.colVRSTA.OptionsColumn.AllowFocus = False
		Me.colVRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colVRSTA.Visible = True
		Me.colVRSTA.VisibleIndex = 1
		Me.colVRSTA.Width = 150
		'
		'colIBFU2
		'
		Me.colIBFU2.Caption = "IBFU"
		Me.colIBFU2.FieldName = "IBFU"
		Me.colIBFU2.Name = "colIBFU2"
		Me.colIBFU2.OptionsColumn.AllowEdit = False
		Me.colIBFU2.OptionsColumn.AllowFocus = False
		Me.colIBFU2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colIBFU2.Visible = True
		Me.colIBFU2.VisibleIndex = 2
		Me.colIBFU2.Width = 159
		'
		'colDATUM
		'
		Me.colDATUM.AppearanceCell.Options.UseTextOptions = True
		Me.colDATUM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colDATUM.AppearanceHeader.Options.UseTextOptions = True
		Me.colDATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colDATUM.Caption = "Datum"
		Me.colDATUM.DisplayFormat.FormatString = "d"
		Me.colDATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.colDATUM.FieldName = "DATUM"
		Me.colDATUM.Name = "colDATUM"
		Me.colDATUM.OptionsColumn.AllowEdit = False
		Me.colDATUM.OptionsColumn.AllowFocus = False
		Me.colDATUM.OptionsColumn.FixedWidth = True
		Me.colDATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colDATUM.Visible = True
		Me.colDATUM.VisibleIndex = 3
		Me.colDATUM.Width = 100
		'
		'colNapomena2
		'
		Me.colNapomena2.Caption = "Napomena"
		Me.colNapomena2.FieldName = "NAPOMENA"
		Me.colNapomena2.Name = "colNapomena2"
		Me.colNapomena2.OptionsColumn.AllowEdit = False
		Me.colNapomena2.OptionsColumn.AllowFocus = False
		Me.colNapomena2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colNapomena2.Visible = True
		Me.colNapomena2.VisibleIndex = 4
		Me.colNapomena2.Width = 240
		'
		'lblNapomena
		'
		Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
		Me.lblNapomena.Appearance.Options.UseFont = True
		Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblNapomena.Location = New System.Drawing.Point(66, 205)
		Me.lblNapomena.Name = "lblNapomena"
		Me.lblNapomena.Size = New System.Drawing.Size(51, 13)
		Me.lblNapomena.TabIndex = 18
		Me.lblNapomena.Text = "Napomena"
		'
		'txtNapomena
		'
		Me.txtNapomena.EditValue = ""
		Me.txtNapomena.EnterMoveNextControl = True
		Me.txtNapomena.Location = New System.Drawing.Point(196, 202)
		Me.txtNapomena.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtNapomena.Name = "txtNapomena"
		Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtNapomena.Properties.MaxLength = 500
		Me.txtNapomena.Size = New System.Drawing.Size(355, 20)
		Me.txtNapomena.TabIndex = 8
		'
		'lblStatus
		'
		Me.lblStatus.Location = New System.Drawing.Point(66, 179)
		Me.lblStatus.Name = "lblStatus"
		Me.lblStatus.Size = New System.Drawing.Size(31, 13)
		Me.lblStatus.TabIndex = 16
		Me.lblStatus.Text = "Status"
		'
		'cboStatus
		'
		Me.cboStatus.EnterMoveNextControl = True
		Me.cboStatus.Location = New System.Drawing.Point(196, 176)
		Me.cboStatus.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.cboStatus.Name = "cboStatus"
		Me.cboStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.cboStatus.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cboStatus.Properties.DropDownRows = 4
		Me.cboStatus.Properties.NullText = ""
		Me.cboStatus.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
		Me.cboStatus.Properties.ShowFooter = False
		Me.cboStatus.Properties.ShowHeader = False
		Me.cboStatus.Size = New System.Drawing.Size(127, 20)
		Me.cboStatus.TabIndex = 7
		'
		'lblDatumDefiskalizacije
		'
		Me.lblDatumDefiskalizacije.Location = New System.Drawing.Point(66, 153)
		Me.lblDatumDefiskalizacije.Name = "lblDatumDefiskalizacije"
		Me.lblDatumDefiskalizacije.Size = New System.Drawing.Size(116, 13)
		Me.lblDatumDefiskalizacije.TabIndex = 14
		Me.lblDatumDefiskalizacije.Text = "Datum Defis./Prosljeđen"
		'
		'deDatumDefiskalizacije
		'
		Me.deDatumDefiskalizacije.EditValue = Nothing
		Me.deDatumDefiskalizacije.EnterMoveNextControl = True
		Me.deDatumDefiskalizacije.Location = New System.Drawing.Point(196, 150)
		Me.deDatumDefiskalizacije.Name = "deDatumDefiskalizacije"
		Me.deDatumDefiskalizacije.Properties.Appearance.Options.UseTextOptions = True
		Me.deDatumDefiskalizacije.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.deDatumDefiskalizacije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.deDatumDefiskalizacije.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.deDatumDefiskalizacije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.deDatumDefiskalizacije.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.deDatumDefiskalizacije.Properties.Mask.EditMask = ""
		Me.deDatumDefiskalizacije.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
		Me.deDatumDefiskalizacije.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
		Me.deDatumDefiskalizacije.Properties.NullDate = New Date(1939, 7, 7, 16, 54, 54, 0)
		Me.deDatumDefiskalizacije.Size = New System.Drawing.Size(127, 20)
		Me.deDatumDefiskalizacije.TabIndex = 6
		'
		'lblDatumFiskalizacije
		'
		Me.lblDatumFiskalizacije.Location = New System.Drawing.Point(66, 127)
		Me.lblDatumFiskalizacije.Name = "lblDatumFiskalizacije"
		Me.lblDatumFiskalizacije.Size = New System.Drawing.Size(89, 13)
		Me.lblDatumFiskalizacije.TabIndex = 11
		Me.lblDatumFiskalizacije.Text = "Datum Fiskalizacije"
		'
		'deDatumFiskalizacije
		'
		Me.deDatumFiskalizacije.EditValue = Nothing
		Me.deDatumFiskalizacije.EnterMoveNextControl = True
		Me.deDatumFiskalizacije.Location = New System.Drawing.Point(196, 124)
		Me.deDatumFiskalizacije.Name = "deDatumFiskalizacije"
		Me.deDatumFiskalizacije.Properties.Appearance.Options.UseTextOptions = True
		Me.deDatumFiskalizacije.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.deDatumFiskalizacije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.deDatumFiskalizacije.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.deDatumFiskalizacije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.deDatumFiskalizacije.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.deDatumFiskalizacije.Properties.Mask.EditMask = ""
		Me.deDatumFiskalizacije.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
		Me.deDatumFiskalizacije.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
		Me.deDatumFiskalizacije.Properties.NullDate = New Date(1939, 7, 7, 16, 54, 54, 0)
		Me.deDatumFiskalizacije.Size = New System.Drawing.Size(127, 20)
		Me.deDatumFiskalizacije.TabIndex = 5
		'
		'lblUgovor
		'
		Me.lblUgovor.Location = New System.Drawing.Point(66, 101)
		Me.lblUgovor.Name = "lblUgovor"
		Me.lblUgovor.Size = New System.Drawing.Size(35, 13)
		Me.lblUgovor.TabIndex = 10
		Me.lblUgovor.Text = "Ugovor"
		'
		'txtUgovor
		'
		Me.txtUgovor.EditValue = ""
		Me.txtUgovor.EnterMoveNextControl = True
		Me.txtUgovor.Location = New System.Drawing.Point(196, 98)
		Me.txtUgovor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtUgovor.Name = "txtUgovor"
		Me.txtUgovor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtUgovor.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtUgovor.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtUgovor.Properties.MaxLength = 10
		Me.txtUgovor.Size = New System.Drawing.Size(125, 20)
		Me.txtUgovor.TabIndex = 4
		'
		'lblMjesto
		'
		Me.lblMjesto.Location = New System.Drawing.Point(66, 75)
		Me.lblMjesto.Name = "lblMjesto"
		Me.lblMjesto.Size = New System.Drawing.Size(32, 13)
		Me.lblMjesto.TabIndex = 8
		Me.lblMjesto.Text = "Mjesto"
		'
		'txtMjesto
		'
		Me.txtMjesto.EditValue = ""
		Me.txtMjesto.EnterMoveNextControl = True
		Me.txtMjesto.Location = New System.Drawing.Point(196, 72)
		Me.txtMjesto.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtMjesto.Name = "txtMjesto"
		Me.txtMjesto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtMjesto.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtMjesto.Properties.MaxLength = 50
		Me.txtMjesto.Size = New System.Drawing.Size(355, 20)
		Me.txtMjesto.TabIndex = 3
		'
		'lblIBFU
		'
		Me.lblIBFU.Location = New System.Drawing.Point(66, 49)
		Me.lblIBFU.Name = "lblIBFU"
		Me.lblIBFU.Size = New System.Drawing.Size(23, 13)
		Me.lblIBFU.TabIndex = 6
		Me.lblIBFU.Text = "IBFU"
		'
		'txtIBFU
		'
		Me.txtIBFU.EditValue = ""
		Me.txtIBFU.EnterMoveNextControl = True
		Me.txtIBFU.Location = New System.Drawing.Point(196, 46)
		Me.txtIBFU.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtIBFU.Name = "txtIBFU"
		Me.txtIBFU.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtIBFU.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtIBFU.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtIBFU.Properties.MaxLength = 8
		Me.txtIBFU.Size = New System.Drawing.Size(125, 20)
		Me.txtIBFU.TabIndex = 2
		'
		'lbnPartner
		'
		Me.lbnPartner.Location = New System.Drawing.Point(326, 23)
		Me.lbnPartner.Name = "lbnPartner"
		Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
		Me.lbnPartner.TabIndex = 4
		Me.lbnPartner.Text = "lbnPartner"
		'
		'txtPartner
		'
		Me.txtPartner.EditValue = ""
		Me.txtPartner.EnterMoveNextControl = True
		Me.txtPartner.Location = New System.Drawing.Point(196, 20)
		Me.txtPartner.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
		Me.txtPartner.Name = "txtPartner"
		Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.txtPartner.Properties.MaxLength = 14
		Me.txtPartner.Size = New System.Drawing.Size(125, 20)
		Me.txtPartner.TabIndex = 1
		'
		'lblPartner
		'
		Me.lblPartner.Location = New System.Drawing.Point(66, 23)
		Me.lblPartner.Name = "lblPartner"
		Me.lblPartner.Size = New System.Drawing.Size(36, 13)
		Me.lblPartner.TabIndex = 2
		Me.lblPartner.Text = "Partner"
		'
		'PrintGControl
		'
		Me.PrintGControl.ExportOptions.Html.Title = "Opisi knjizenja"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Opisi knjizenja"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Opisi knjizenja"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Opisi knjizenja"
		Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Opisi knjizenja"
		Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
		'
		'PrintableComponentLink1
		'
		Me.PrintableComponentLink1.Component = Me.GControl
		Me.PrintableComponentLink1.Landscape = True
		Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
		Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
		'
		'SimpleButton1
		'
		Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.SimpleButton1.Location = New System.Drawing.Point(836, 200)
		Me.SimpleButton1.Name = "SimpleButton1"
		Me.SimpleButton1.Size = New System.Drawing.Size(96, 32)
		Me.SimpleButton1.TabIndex = 106
		Me.SimpleButton1.Text = "Service"
		Me.SimpleButton1.Visible = False
		'
		'FiskalizacijaForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.btnIzlaz
		Me.ClientSize = New System.Drawing.Size(944, 641)
		Me.Controls.Add(Me.SimpleButton1)
		Me.Controls.Add(Me.xTC)
		Me.Controls.Add(Me.cboOpcije)
		Me.Controls.Add(Me.PictureEdit1)
		Me.Controls.Add(Me.btnNovi)
		Me.Controls.Add(Me.btnIzmjeni)
		Me.Controls.Add(Me.btnBrisi)
		Me.Controls.Add(Me.btnPrintaj)
		Me.Controls.Add(Me.btnIzlaz)
		Me.Controls.Add(Me.GControl)
		Me.IconOptions.ShowIcon = False
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(946, 673)
		Me.Name = "FiskalizacijaForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Fiskalizacija"
		CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
		Me.cm.ResumeLayout(False)
		CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
		Me.xTC.ResumeLayout(False)
		Me.xTP1.ResumeLayout(False)
		Me.xTP1.PerformLayout()
		CType(Me.txtPrioritet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deServisDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deServisDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtServisNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRBRP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GC2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GV2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deDatumDefiskalizacije.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deDatumDefiskalizacije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deDatumFiskalizacije.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.deDatumFiskalizacije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtUgovor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMjesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtIBFU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
