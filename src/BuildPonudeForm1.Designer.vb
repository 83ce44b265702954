Partial Class BuildPonudeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuildPonudeForm))
        Me.GCSta = New DevExpress.XtraGrid.GridControl
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colStavkaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRBR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKOL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCijena = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIznos = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVrsta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDinPocetak = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDinKraj = New DevExpress.XtraGrid.Columns.GridColumn
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintRadAll = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintMaterijalAll = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintMasineAll = New DevExpress.XtraBars.BarButtonItem
        Me.btnDinPlan = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintRadOnly = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintMaterijalOnly = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintMasineOnly = New DevExpress.XtraBars.BarButtonItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.btnServisPredracuni = New DevExpress.XtraBars.BarButtonItem
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem
        Me.btnServisKreiranjeStornoFakture = New DevExpress.XtraBars.BarButtonItem
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton
        Me.GCZag = New DevExpress.XtraGrid.GridControl
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem
        Me.cm_SerBr = New System.Windows.Forms.ToolStripMenuItem
        Me.cm_kopiranje = New System.Windows.Forms.ToolStripMenuItem
        Me.cm_PreuzmiNC = New System.Windows.Forms.ToolStripMenuItem
        Me.cm_autoFakture = New System.Windows.Forms.ToolStripMenuItem
        Me.cm_KreirajStornoDok = New System.Windows.Forms.ToolStripMenuItem
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPonuda = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_DOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKonto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBroj = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNazivPonude = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKoef = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDDC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel
        Me.TLV = New DevExpress.XtraTreeList.TreeList
        Me.tlvSKL_KONTO = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlvK_OPISKONTA = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl
        Me.ceKoef = New DevExpress.XtraEditors.CalcEdit
        Me.lblKoef = New DevExpress.XtraEditors.LabelControl
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl
        Me.deDatum = New DevExpress.XtraEditors.DateEdit
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton
        Me.pnlSta = New DevExpress.XtraEditors.PanelControl
        Me.lblRadnici = New DevExpress.XtraEditors.LabelControl
        Me.txtRadnici = New DevExpress.XtraEditors.TextEdit
        Me.lblNS = New DevExpress.XtraEditors.LabelControl
        Me.txtNS = New DevExpress.XtraEditors.TextEdit
        Me.lblDinKraj = New DevExpress.XtraEditors.LabelControl
        Me.deDinKraj = New DevExpress.XtraEditors.DateEdit
        Me.lblDinPocetak = New DevExpress.XtraEditors.LabelControl
        Me.deDinPocetak = New DevExpress.XtraEditors.DateEdit
        Me.lblUkupno = New DevExpress.XtraEditors.LabelControl
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.GCRad = New DevExpress.XtraGrid.GridControl
        Me.GVRad = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colA1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colA2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colA3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colA4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GCMas = New DevExpress.XtraGrid.GridControl
        Me.GVMas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GCMat = New DevExpress.XtraGrid.GridControl
        Me.GVMat = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colB1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl
        Me.ceIznos = New DevExpress.XtraEditors.CalcEdit
        Me.btnNewNorme = New DevExpress.XtraEditors.SimpleButton
        Me.GCNorme = New DevExpress.XtraGrid.GridControl
        Me.GVNorme = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colNormaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNazivNorme = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJMNorme = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKoefRad = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKoefMat = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKoefMas = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lblVrsta = New DevExpress.XtraEditors.LabelControl
        Me.cboVrsta = New DevExpress.XtraEditors.LookUpEdit
        Me.lblKooperant = New DevExpress.XtraEditors.LabelControl
        Me.cboKooperant = New DevExpress.XtraEditors.LookUpEdit
        Me.lblCijena = New DevExpress.XtraEditors.LabelControl
        Me.ceCijena = New DevExpress.XtraEditors.CalcEdit
        Me.lblKol = New DevExpress.XtraEditors.LabelControl
        Me.ceKol = New DevExpress.XtraEditors.CalcEdit
        Me.lblJM = New DevExpress.XtraEditors.LabelControl
        Me.txtJM = New DevExpress.XtraEditors.TextEdit
        Me.txtOpisStavke = New DevExpress.XtraEditors.MemoEdit
        Me.txtRBR = New DevExpress.XtraEditors.TextEdit
        Me.lblRBr = New DevExpress.XtraEditors.LabelControl
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton
        Me.btnSnimiSta = New DevExpress.XtraEditors.SimpleButton
        Me.imlPopup = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.pcRadAll = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.pcMaterijalAll = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.pcMasAll = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.SuspendLayout()
        Me.TableLayout.SuspendLayout()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKoef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.SuspendLayout()
        CType(Me.txtRadnici.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDinKraj.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDinKraj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDinPocetak.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDinPocetak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GCRad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVRad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCMas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVMas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCMat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVMat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNorme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVNorme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKooperant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpisStavke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRBR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcRadAll.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcMaterijalAll.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcMasAll.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(668, 168)
        Me.GCSta.TabIndex = 1
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colStavkaID, Me.colRBR, Me.colNAZIV, Me.colJM, Me.colKOL, Me.colCijena, Me.colIznos, Me.colVrsta, Me.colDinPocetak, Me.colDinKraj})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsCustomization.AllowSort = False
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colStavkaID
        '
        Me.colStavkaID.FieldName = "POS_ID"
        Me.colStavkaID.Name = "colStavkaID"
        Me.colStavkaID.OptionsColumn.AllowEdit = False
        Me.colStavkaID.OptionsColumn.AllowFocus = False
        Me.colStavkaID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRBR
        '
        Me.colRBR.FieldName = "POS_RBR"
        Me.colRBR.Name = "colRBR"
        Me.colRBR.OptionsColumn.AllowEdit = False
        Me.colRBR.OptionsColumn.AllowFocus = False
        Me.colRBR.Visible = True
        Me.colRBR.VisibleIndex = 0
        Me.colRBR.Width = 48
        '
        'colNAZIV
        '
        Me.colNAZIV.FieldName = "POS_NAZIV"
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 1
        Me.colNAZIV.Width = 312
        '
        'colJM
        '
        Me.colJM.Caption = "JM"
        Me.colJM.FieldName = "POS_JM"
        Me.colJM.Name = "colJM"
        Me.colJM.OptionsColumn.AllowEdit = False
        Me.colJM.OptionsColumn.AllowFocus = False
        Me.colJM.OptionsColumn.FixedWidth = True
        Me.colJM.Visible = True
        Me.colJM.VisibleIndex = 2
        Me.colJM.Width = 39
        '
        'colKOL
        '
        Me.colKOL.AppearanceCell.Options.UseTextOptions = True
        Me.colKOL.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKOL.AppearanceHeader.Options.UseTextOptions = True
        Me.colKOL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKOL.DisplayFormat.FormatString = "n2"
        Me.colKOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOL.FieldName = "POS_KOL"
        Me.colKOL.Name = "colKOL"
        Me.colKOL.OptionsColumn.AllowEdit = False
        Me.colKOL.OptionsColumn.AllowFocus = False
        Me.colKOL.Visible = True
        Me.colKOL.VisibleIndex = 3
        Me.colKOL.Width = 80
        '
        'colCijena
        '
        Me.colCijena.AppearanceCell.Options.UseTextOptions = True
        Me.colCijena.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCijena.AppearanceHeader.Options.UseTextOptions = True
        Me.colCijena.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCijena.DisplayFormat.FormatString = "n2"
        Me.colCijena.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCijena.FieldName = "POS_CIJENA"
        Me.colCijena.Name = "colCijena"
        Me.colCijena.OptionsColumn.AllowEdit = False
        Me.colCijena.OptionsColumn.AllowFocus = False
        Me.colCijena.Visible = True
        Me.colCijena.VisibleIndex = 4
        Me.colCijena.Width = 84
        '
        'colIznos
        '
        Me.colIznos.AppearanceCell.Options.UseTextOptions = True
        Me.colIznos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIznos.AppearanceHeader.Options.UseTextOptions = True
        Me.colIznos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIznos.DisplayFormat.FormatString = "n2"
        Me.colIznos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos.FieldName = "POS_IZNOS"
        Me.colIznos.Name = "colIznos"
        Me.colIznos.OptionsColumn.AllowEdit = False
        Me.colIznos.OptionsColumn.AllowFocus = False
        Me.colIznos.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Iznos", "{0:n}")})
        Me.colIznos.Visible = True
        Me.colIznos.VisibleIndex = 5
        Me.colIznos.Width = 84
        '
        'colVrsta
        '
        Me.colVrsta.FieldName = "POS_VRSTA"
        Me.colVrsta.Name = "colVrsta"
        Me.colVrsta.OptionsColumn.AllowEdit = False
        Me.colVrsta.OptionsColumn.AllowFocus = False
        Me.colVrsta.OptionsColumn.ShowInCustomizationForm = False
        '
        'colDinPocetak
        '
        Me.colDinPocetak.FieldName = "POS_DIN_POCETAK"
        Me.colDinPocetak.Name = "colDinPocetak"
        Me.colDinPocetak.OptionsColumn.AllowEdit = False
        Me.colDinPocetak.OptionsColumn.AllowFocus = False
        '
        'colDinKraj
        '
        Me.colDinKraj.FieldName = "POS_DIN_KRAJ"
        Me.colDinKraj.Name = "colDinKraj"
        Me.colDinKraj.OptionsColumn.AllowEdit = False
        Me.colDinKraj.OptionsColumn.AllowFocus = False
        '
        'pnlDole
        '
        Me.pnlDole.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDole.Controls.Add(Me.btnKnjizi)
        Me.pnlDole.Controls.Add(Me.btnPrint)
        Me.pnlDole.Controls.Add(Me.btnServisi)
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Location = New System.Drawing.Point(0, 169)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(670, 42)
        Me.pnlDole.TabIndex = 2
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(336, 5)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 13
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(118, 5)
        Me.btnPrint.Name = "btnPrint"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrint, Me.PopupPrint)
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintRadAll), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintMaterijalAll), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintMasineAll), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDinPlan, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintRadOnly, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintMaterijalOnly), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintMasineOnly)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrintRadAll
        '
        Me.btnPrintRadAll.Caption = "btnPrintRadAll"
        Me.btnPrintRadAll.Id = 1
        Me.btnPrintRadAll.Name = "btnPrintRadAll"
        '
        'btnPrintMaterijalAll
        '
        Me.btnPrintMaterijalAll.Caption = "btnPrintMaterijalAll"
        Me.btnPrintMaterijalAll.Id = 5
        Me.btnPrintMaterijalAll.Name = "btnPrintMaterijalAll"
        '
        'btnPrintMasineAll
        '
        Me.btnPrintMasineAll.Caption = "btnPrintMasineAll"
        Me.btnPrintMasineAll.Id = 6
        Me.btnPrintMasineAll.Name = "btnPrintMasineAll"
        '
        'btnDinPlan
        '
        Me.btnDinPlan.Caption = "btnDinPlan"
        Me.btnDinPlan.Id = 7
        Me.btnDinPlan.Name = "btnDinPlan"
        '
        'btnPrintRadOnly
        '
        Me.btnPrintRadOnly.Caption = "btnPrintRadOnly"
        Me.btnPrintRadOnly.Id = 8
        Me.btnPrintRadOnly.Name = "btnPrintRadOnly"
        '
        'btnPrintMaterijalOnly
        '
        Me.btnPrintMaterijalOnly.Caption = "btnPrintMaterijalOnly"
        Me.btnPrintMaterijalOnly.Id = 9
        Me.btnPrintMaterijalOnly.Name = "btnPrintMaterijalOnly"
        '
        'btnPrintMasineOnly
        '
        Me.btnPrintMasineOnly.Caption = "btnPrintMasineOnly"
        Me.btnPrintMasineOnly.Id = 10
        Me.btnPrintMasineOnly.Name = "btnPrintMasineOnly"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisPredracuni, Me.btnPrintRadAll, Me.btnSnimiIzgled, Me.btnServisKreiranjeStornoFakture, Me.btnDefaultIzgled, Me.btnPrintMaterijalAll, Me.btnPrintMasineAll, Me.btnDinPlan, Me.btnPrintRadOnly, Me.btnPrintMaterijalOnly, Me.btnPrintMasineOnly})
        Me.BarManager1.MaxItemId = 11
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(980, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 611)
        Me.barDockControlBottom.Size = New System.Drawing.Size(980, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 611)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(980, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 611)
        '
        'btnServisPredracuni
        '
        Me.btnServisPredracuni.Caption = "btnServisPredracuni"
        Me.btnServisPredracuni.Id = 0
        Me.btnServisPredracuni.Name = "btnServisPredracuni"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 2
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnServisKreiranjeStornoFakture
        '
        Me.btnServisKreiranjeStornoFakture.Caption = "btnServisKreiranjeStornoFakture"
        Me.btnServisKreiranjeStornoFakture.Id = 3
        Me.btnServisKreiranjeStornoFakture.Name = "btnServisKreiranjeStornoFakture"
        '
        'btnDefaultIzgled
        '
        Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
        Me.btnDefaultIzgled.Id = 4
        Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(227, 5)
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 5)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(449, 5)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(558, 5)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(446, 10)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 10
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(555, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 9
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Location = New System.Drawing.Point(0, 54)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(668, 253)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.cm_new, Me.cm_SerBr, Me.cm_kopiranje, Me.cm_PreuzmiNC, Me.cm_autoFakture, Me.cm_KreirajStornoDok})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(186, 158)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(185, 22)
        Me.cm_view.Text = "cm_view"
        '
        'cm_new
        '
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(185, 22)
        Me.cm_new.Text = "cm_new"
        '
        'cm_SerBr
        '
        Me.cm_SerBr.Name = "cm_SerBr"
        Me.cm_SerBr.Size = New System.Drawing.Size(185, 22)
        Me.cm_SerBr.Text = "cm_SerBr"
        '
        'cm_kopiranje
        '
        Me.cm_kopiranje.Name = "cm_kopiranje"
        Me.cm_kopiranje.Size = New System.Drawing.Size(185, 22)
        Me.cm_kopiranje.Text = "cm_Kopiranje"
        '
        'cm_PreuzmiNC
        '
        Me.cm_PreuzmiNC.Name = "cm_PreuzmiNC"
        Me.cm_PreuzmiNC.Size = New System.Drawing.Size(185, 22)
        Me.cm_PreuzmiNC.Text = "cm_PreuzmiNC"
        '
        'cm_autoFakture
        '
        Me.cm_autoFakture.Image = CType(resources.GetObject("cm_autoFakture.Image"), System.Drawing.Image)
        Me.cm_autoFakture.Name = "cm_autoFakture"
        Me.cm_autoFakture.Size = New System.Drawing.Size(185, 22)
        Me.cm_autoFakture.Text = "cm_AutoFakture"
        '
        'cm_KreirajStornoDok
        '
        Me.cm_KreirajStornoDok.Name = "cm_KreirajStornoDok"
        Me.cm_KreirajStornoDok.Size = New System.Drawing.Size(185, 22)
        Me.cm_KreirajStornoDok.Text = "cm_KreirajStornoDok"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPonuda, Me.col_DOCFLAG, Me.colKonto, Me.colBroj, Me.colDatum, Me.colNazivPonude, Me.colKoef, Me.colP_SIFRA, Me.colP_NAZIV, Me.colDDC})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDatum, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBroj, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPonuda
        '
        Me.colPonuda.FieldName = "PON_ID"
        Me.colPonuda.Name = "colPonuda"
        Me.colPonuda.OptionsColumn.AllowEdit = False
        Me.colPonuda.OptionsColumn.AllowFocus = False
        Me.colPonuda.OptionsColumn.ShowInCustomizationForm = False
        '
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "."
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.Name = "col_DOCFLAG"
        Me.col_DOCFLAG.OptionsColumn.AllowEdit = False
        Me.col_DOCFLAG.OptionsColumn.AllowFocus = False
        Me.col_DOCFLAG.OptionsColumn.AllowMove = False
        Me.col_DOCFLAG.OptionsColumn.FixedWidth = True
        Me.col_DOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.col_DOCFLAG.Visible = True
        Me.col_DOCFLAG.VisibleIndex = 0
        Me.col_DOCFLAG.Width = 38
        '
        'colKonto
        '
        Me.colKonto.Caption = "Konto"
        Me.colKonto.FieldName = "PON_SKLADISTE"
        Me.colKonto.MinWidth = 75
        Me.colKonto.Name = "colKonto"
        Me.colKonto.OptionsColumn.AllowEdit = False
        Me.colKonto.OptionsColumn.AllowFocus = False
        Me.colKonto.Visible = True
        Me.colKonto.VisibleIndex = 1
        Me.colKonto.Width = 86
        '
        'colBroj
        '
        Me.colBroj.FieldName = "PON_BROJ"
        Me.colBroj.Name = "colBroj"
        Me.colBroj.OptionsColumn.AllowEdit = False
        Me.colBroj.OptionsColumn.AllowFocus = False
        Me.colBroj.OptionsColumn.FixedWidth = True
        Me.colBroj.Visible = True
        Me.colBroj.VisibleIndex = 2
        Me.colBroj.Width = 80
        '
        'colDatum
        '
        Me.colDatum.AppearanceCell.Options.UseTextOptions = True
        Me.colDatum.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDatum.AppearanceHeader.Options.UseTextOptions = True
        Me.colDatum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDatum.FieldName = "PON_DATUM"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.OptionsColumn.AllowEdit = False
        Me.colDatum.OptionsColumn.AllowFocus = False
        Me.colDatum.OptionsColumn.FixedWidth = True
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 3
        '
        'colNazivPonude
        '
        Me.colNazivPonude.FieldName = "PON_NAZIV"
        Me.colNazivPonude.Name = "colNazivPonude"
        Me.colNazivPonude.OptionsColumn.AllowEdit = False
        Me.colNazivPonude.OptionsColumn.AllowFocus = False
        Me.colNazivPonude.Visible = True
        Me.colNazivPonude.VisibleIndex = 4
        Me.colNazivPonude.Width = 170
        '
        'colKoef
        '
        Me.colKoef.DisplayFormat.FormatString = "n3"
        Me.colKoef.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKoef.FieldName = "PON_KOEF"
        Me.colKoef.Name = "colKoef"
        Me.colKoef.OptionsColumn.AllowEdit = False
        Me.colKoef.OptionsColumn.AllowFocus = False
        Me.colKoef.Visible = True
        Me.colKoef.VisibleIndex = 5
        Me.colKoef.Width = 69
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.FieldName = "PON_PARTNER"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 6
        Me.colP_SIFRA.Width = 65
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 7
        Me.colP_NAZIV.Width = 150
        '
        'colDDC
        '
        Me.colDDC.FieldName = "PON_DDC"
        Me.colDDC.Name = "colDDC"
        Me.colDDC.OptionsColumn.AllowEdit = False
        Me.colDDC.OptionsColumn.AllowFocus = False
        Me.colDDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
        '
        'imlDoc
        '
        Me.imlDoc.ImageStream = CType(resources.GetObject("imlDoc.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlDoc.TransparentColor = System.Drawing.Color.Transparent
        Me.imlDoc.Images.SetKeyName(0, "transparentna.png")
        Me.imlDoc.Images.SetKeyName(1, "icon_attachment.gif")
        '
        'SCC
        '
        Me.SCC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(201, 1)
        Me.SCC.Margin = New System.Windows.Forms.Padding(1)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.MinSize = 200
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.ScrollBarSmallChange = 3
        Me.SCC.Size = New System.Drawing.Size(672, 528)
        Me.SCC.SplitterPosition = 306
        Me.SCC.TabIndex = 12
        Me.SCC.Text = "SplitContainerControl1"
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 2
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Controls.Add(Me.TLV, 0, 0)
        Me.TableLayout.Controls.Add(Me.SCC, 1, 0)
        Me.TableLayout.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 1
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Size = New System.Drawing.Size(874, 530)
        Me.TableLayout.TabIndex = 13
        '
        'TLV
        '
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_KONTO, Me.tlvK_OPISKONTA, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLV.Location = New System.Drawing.Point(3, 3)
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.ShowButtons = False
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowRoot = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.Size = New System.Drawing.Size(194, 524)
        Me.TLV.TabIndex = 1
        '
        'tlvSKL_KONTO
        '
        Me.tlvSKL_KONTO.Caption = "TreeListColumn1"
        Me.tlvSKL_KONTO.FieldName = "SKL_ID"
        Me.tlvSKL_KONTO.Name = "tlvSKL_KONTO"
        Me.tlvSKL_KONTO.OptionsColumn.AllowEdit = False
        Me.tlvSKL_KONTO.OptionsColumn.AllowFocus = False
        Me.tlvSKL_KONTO.OptionsColumn.AllowSort = False
        Me.tlvSKL_KONTO.OptionsColumn.FixedWidth = True
        Me.tlvSKL_KONTO.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvK_OPISKONTA
        '
        Me.tlvK_OPISKONTA.Caption = "TreeListColumn1"
        Me.tlvK_OPISKONTA.FieldName = "SKL_NAZIV"
        Me.tlvK_OPISKONTA.Name = "tlvK_OPISKONTA"
        Me.tlvK_OPISKONTA.OptionsColumn.AllowEdit = False
        Me.tlvK_OPISKONTA.OptionsColumn.AllowFocus = False
        Me.tlvK_OPISKONTA.OptionsColumn.AllowSort = False
        Me.tlvK_OPISKONTA.Visible = True
        Me.tlvK_OPISKONTA.VisibleIndex = 0
        '
        'tlvVrstaPrava
        '
        Me.tlvVrstaPrava.Caption = "TreeListColumn1"
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvID
        '
        Me.tlvID.Caption = "TreeListColumn1"
        Me.tlvID.FieldName = "ID"
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvParentID
        '
        Me.tlvParentID.Caption = "TreeListColumn1"
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.ceKoef)
        Me.pnlZag.Controls.Add(Me.lblKoef)
        Me.pnlZag.Controls.Add(Me.txtNaziv)
        Me.pnlZag.Controls.Add(Me.lblNaziv)
        Me.pnlZag.Controls.Add(Me.lbnPartner)
        Me.pnlZag.Controls.Add(Me.txtPartner)
        Me.pnlZag.Controls.Add(Me.lblPartner)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(1000, 0)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(892, 606)
        Me.pnlZag.TabIndex = 14
        Me.pnlZag.Visible = False
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(276, 296)
        Me.txtNapomena.MenuManager = Me.BarManager1
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AcceptsReturn = False
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(540, 85)
        Me.txtNapomena.TabIndex = 6
        Me.txtNapomena.UseOptimizedRendering = True
        '
        'lblNapomena
        '
        Me.lblNapomena.Location = New System.Drawing.Point(158, 295)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 47
        Me.lblNapomena.Text = "lblNapomena"
        '
        'ceKoef
        '
        Me.ceKoef.EnterMoveNextControl = True
        Me.ceKoef.Location = New System.Drawing.Point(276, 270)
        Me.ceKoef.MenuManager = Me.BarManager1
        Me.ceKoef.Name = "ceKoef"
        Me.ceKoef.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKoef.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKoef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKoef.Properties.DisplayFormat.FormatString = "n3"
        Me.ceKoef.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoef.Properties.EditFormat.FormatString = "n3"
        Me.ceKoef.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoef.Properties.Mask.EditMask = "n3"
        Me.ceKoef.Properties.Precision = 3
        Me.ceKoef.Size = New System.Drawing.Size(159, 20)
        Me.ceKoef.TabIndex = 5
        '
        'lblKoef
        '
        Me.lblKoef.Location = New System.Drawing.Point(158, 273)
        Me.lblKoef.Name = "lblKoef"
        Me.lblKoef.Size = New System.Drawing.Size(33, 13)
        Me.lblKoef.TabIndex = 38
        Me.lblKoef.Text = "lblKoef"
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(276, 244)
        Me.txtNaziv.MenuManager = Me.BarManager1
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNaziv.Properties.MaxLength = 300
        Me.txtNaziv.Size = New System.Drawing.Size(540, 20)
        Me.txtNaziv.TabIndex = 4
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(158, 247)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 10
        Me.lblNaziv.Text = "lblNaziv"
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(386, 221)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 6
        Me.lbnPartner.Text = "lbnPartner"
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(276, 218)
        Me.txtPartner.MenuManager = Me.BarManager1
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(100, 20)
        Me.txtPartner.TabIndex = 3
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(158, 221)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 4
        Me.lblPartner.Text = "lblPartner"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(276, 191)
        Me.deDatum.MenuManager = Me.BarManager1
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatum.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 2
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(158, 194)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(276, 165)
        Me.txtBroj.MenuManager = Me.BarManager1
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(159, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(158, 168)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(820, 3)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 56
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(718, 398)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziZag.TabIndex = 52
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(622, 398)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiZag.TabIndex = 51
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Controls.Add(Me.lblRadnici)
        Me.pnlSta.Controls.Add(Me.txtRadnici)
        Me.pnlSta.Controls.Add(Me.lblNS)
        Me.pnlSta.Controls.Add(Me.txtNS)
        Me.pnlSta.Controls.Add(Me.lblDinKraj)
        Me.pnlSta.Controls.Add(Me.deDinKraj)
        Me.pnlSta.Controls.Add(Me.lblDinPocetak)
        Me.pnlSta.Controls.Add(Me.deDinPocetak)
        Me.pnlSta.Controls.Add(Me.lblUkupno)
        Me.pnlSta.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlSta.Controls.Add(Me.lblIznos)
        Me.pnlSta.Controls.Add(Me.ceIznos)
        Me.pnlSta.Controls.Add(Me.btnNewNorme)
        Me.pnlSta.Controls.Add(Me.GCNorme)
        Me.pnlSta.Controls.Add(Me.lblVrsta)
        Me.pnlSta.Controls.Add(Me.cboVrsta)
        Me.pnlSta.Controls.Add(Me.lblKooperant)
        Me.pnlSta.Controls.Add(Me.cboKooperant)
        Me.pnlSta.Controls.Add(Me.lblCijena)
        Me.pnlSta.Controls.Add(Me.ceCijena)
        Me.pnlSta.Controls.Add(Me.lblKol)
        Me.pnlSta.Controls.Add(Me.ceKol)
        Me.pnlSta.Controls.Add(Me.lblJM)
        Me.pnlSta.Controls.Add(Me.txtJM)
        Me.pnlSta.Controls.Add(Me.txtOpisStavke)
        Me.pnlSta.Controls.Add(Me.txtRBR)
        Me.pnlSta.Controls.Add(Me.lblRBr)
        Me.pnlSta.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Location = New System.Drawing.Point(1000, 0)
        Me.pnlSta.Name = "pnlSta"
        Me.pnlSta.Size = New System.Drawing.Size(862, 606)
        Me.pnlSta.TabIndex = 15
        Me.pnlSta.Visible = False
        '
        'lblRadnici
        '
        Me.lblRadnici.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRadnici.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRadnici.Location = New System.Drawing.Point(748, 108)
        Me.lblRadnici.Name = "lblRadnici"
        Me.lblRadnici.Size = New System.Drawing.Size(87, 13)
        Me.lblRadnici.TabIndex = 99
        Me.lblRadnici.Text = "lblRadnici"
        '
        'txtRadnici
        '
        Me.txtRadnici.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRadnici.EnterMoveNextControl = True
        Me.txtRadnici.Location = New System.Drawing.Point(748, 122)
        Me.txtRadnici.MenuManager = Me.BarManager1
        Me.txtRadnici.Name = "txtRadnici"
        Me.txtRadnici.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRadnici.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRadnici.Properties.MaxLength = 20
        Me.txtRadnici.Size = New System.Drawing.Size(90, 20)
        Me.txtRadnici.TabIndex = 96
        '
        'lblNS
        '
        Me.lblNS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNS.Location = New System.Drawing.Point(748, 67)
        Me.lblNS.Name = "lblNS"
        Me.lblNS.Size = New System.Drawing.Size(87, 13)
        Me.lblNS.TabIndex = 97
        Me.lblNS.Text = "lblNS"
        '
        'txtNS
        '
        Me.txtNS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNS.EnterMoveNextControl = True
        Me.txtNS.Location = New System.Drawing.Point(748, 82)
        Me.txtNS.MenuManager = Me.BarManager1
        Me.txtNS.Name = "txtNS"
        Me.txtNS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNS.Properties.MaxLength = 20
        Me.txtNS.Size = New System.Drawing.Size(90, 20)
        Me.txtNS.TabIndex = 95
        '
        'lblDinKraj
        '
        Me.lblDinKraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDinKraj.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDinKraj.Location = New System.Drawing.Point(748, 148)
        Me.lblDinKraj.Name = "lblDinKraj"
        Me.lblDinKraj.Size = New System.Drawing.Size(87, 12)
        Me.lblDinKraj.TabIndex = 95
        Me.lblDinKraj.Text = "lblDinKraj"
        '
        'deDinKraj
        '
        Me.deDinKraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDinKraj.EditValue = Nothing
        Me.deDinKraj.EnterMoveNextControl = True
        Me.deDinKraj.Location = New System.Drawing.Point(748, 166)
        Me.deDinKraj.MenuManager = Me.BarManager1
        Me.deDinKraj.Name = "deDinKraj"
        Me.deDinKraj.Properties.Appearance.Options.UseTextOptions = True
        Me.deDinKraj.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDinKraj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDinKraj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDinKraj.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDinKraj.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDinKraj.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDinKraj.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deDinKraj.Properties.Mask.EditMask = ""
        Me.deDinKraj.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDinKraj.Size = New System.Drawing.Size(90, 20)
        Me.deDinKraj.TabIndex = 97
        '
        'lblDinPocetak
        '
        Me.lblDinPocetak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDinPocetak.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDinPocetak.Location = New System.Drawing.Point(748, 13)
        Me.lblDinPocetak.Name = "lblDinPocetak"
        Me.lblDinPocetak.Size = New System.Drawing.Size(87, 13)
        Me.lblDinPocetak.TabIndex = 70
        Me.lblDinPocetak.Text = "lblDinPocetak"
        '
        'deDinPocetak
        '
        Me.deDinPocetak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDinPocetak.EditValue = Nothing
        Me.deDinPocetak.EnterMoveNextControl = True
        Me.deDinPocetak.Location = New System.Drawing.Point(748, 31)
        Me.deDinPocetak.MenuManager = Me.BarManager1
        Me.deDinPocetak.Name = "deDinPocetak"
        Me.deDinPocetak.Properties.Appearance.Options.UseTextOptions = True
        Me.deDinPocetak.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDinPocetak.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDinPocetak.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDinPocetak.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDinPocetak.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDinPocetak.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDinPocetak.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deDinPocetak.Properties.Mask.EditMask = ""
        Me.deDinPocetak.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDinPocetak.Size = New System.Drawing.Size(90, 20)
        Me.deDinPocetak.TabIndex = 94
        '
        'lblUkupno
        '
        Me.lblUkupno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblUkupno.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupno.Location = New System.Drawing.Point(24, 580)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Size = New System.Drawing.Size(56, 13)
        Me.lblUkupno.TabIndex = 93
        Me.lblUkupno.Text = "lblUkupno"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GCRad, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GCMas, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GCMat, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(21, 376)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(817, 183)
        Me.TableLayoutPanel1.TabIndex = 92
        '
        'GCRad
        '
        Me.GCRad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCRad.Location = New System.Drawing.Point(3, 3)
        Me.GCRad.MainView = Me.GVRad
        Me.GCRad.Name = "GCRad"
        Me.GCRad.Size = New System.Drawing.Size(239, 177)
        Me.GCRad.TabIndex = 88
        Me.GCRad.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVRad})
        '
        'GVRad
        '
        Me.GVRad.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colA1, Me.colA2, Me.colA3, Me.colA4})
        Me.GVRad.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVRad.GridControl = Me.GCRad
        Me.GVRad.Name = "GVRad"
        Me.GVRad.OptionsBehavior.Editable = False
        Me.GVRad.OptionsBehavior.ReadOnly = True
        Me.GVRad.OptionsLayout.StoreAllOptions = True
        Me.GVRad.OptionsLayout.StoreAppearance = True
        Me.GVRad.OptionsNavigation.UseTabKey = False
        Me.GVRad.OptionsView.ShowGroupPanel = False
        Me.GVRad.OptionsView.ShowIndicator = False
        '
        'colA1
        '
        Me.colA1.FieldName = "Grupa"
        Me.colA1.Name = "colA1"
        Me.colA1.OptionsColumn.AllowEdit = False
        Me.colA1.OptionsColumn.AllowFocus = False
        Me.colA1.Visible = True
        Me.colA1.VisibleIndex = 0
        Me.colA1.Width = 45
        '
        'colA2
        '
        Me.colA2.AppearanceCell.Options.UseTextOptions = True
        Me.colA2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA2.AppearanceHeader.Options.UseTextOptions = True
        Me.colA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA2.DisplayFormat.FormatString = "n3"
        Me.colA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colA2.FieldName = "Normativ"
        Me.colA2.Name = "colA2"
        Me.colA2.OptionsColumn.AllowEdit = False
        Me.colA2.OptionsColumn.AllowFocus = False
        Me.colA2.Visible = True
        Me.colA2.VisibleIndex = 1
        Me.colA2.Width = 66
        '
        'colA3
        '
        Me.colA3.AppearanceCell.Options.UseTextOptions = True
        Me.colA3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA3.AppearanceHeader.Options.UseTextOptions = True
        Me.colA3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA3.DisplayFormat.FormatString = "n2"
        Me.colA3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colA3.FieldName = "Cijena"
        Me.colA3.Name = "colA3"
        Me.colA3.OptionsColumn.AllowEdit = False
        Me.colA3.OptionsColumn.AllowFocus = False
        Me.colA3.OptionsColumn.FixedWidth = True
        Me.colA3.Visible = True
        Me.colA3.VisibleIndex = 2
        Me.colA3.Width = 53
        '
        'colA4
        '
        Me.colA4.AppearanceCell.Options.UseTextOptions = True
        Me.colA4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA4.AppearanceHeader.Options.UseTextOptions = True
        Me.colA4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA4.DisplayFormat.FormatString = "n2"
        Me.colA4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colA4.FieldName = "Iznos"
        Me.colA4.Name = "colA4"
        Me.colA4.OptionsColumn.AllowEdit = False
        Me.colA4.OptionsColumn.AllowFocus = False
        Me.colA4.Visible = True
        Me.colA4.VisibleIndex = 3
        Me.colA4.Width = 71
        '
        'GCMas
        '
        Me.GCMas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCMas.Location = New System.Drawing.Point(533, 3)
        Me.GCMas.MainView = Me.GVMas
        Me.GCMas.Name = "GCMas"
        Me.GCMas.Size = New System.Drawing.Size(281, 177)
        Me.GCMas.TabIndex = 91
        Me.GCMas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMas})
        '
        'GVMas
        '
        Me.GVMas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colC1, Me.colC2, Me.colC3, Me.colC4, Me.colC5, Me.colC6})
        Me.GVMas.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVMas.GridControl = Me.GCMas
        Me.GVMas.Name = "GVMas"
        Me.GVMas.OptionsBehavior.Editable = False
        Me.GVMas.OptionsBehavior.ReadOnly = True
        Me.GVMas.OptionsLayout.StoreAllOptions = True
        Me.GVMas.OptionsLayout.StoreAppearance = True
        Me.GVMas.OptionsNavigation.UseTabKey = False
        Me.GVMas.OptionsView.ShowFooter = True
        Me.GVMas.OptionsView.ShowGroupPanel = False
        Me.GVMas.OptionsView.ShowIndicator = False
        '
        'colC1
        '
        Me.colC1.FieldName = "MasinaID"
        Me.colC1.Name = "colC1"
        Me.colC1.OptionsColumn.AllowEdit = False
        Me.colC1.OptionsColumn.AllowFocus = False
        Me.colC1.Visible = True
        Me.colC1.VisibleIndex = 0
        Me.colC1.Width = 38
        '
        'colC2
        '
        Me.colC2.AppearanceCell.Options.UseTextOptions = True
        Me.colC2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colC2.AppearanceHeader.Options.UseTextOptions = True
        Me.colC2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colC2.FieldName = "Naziv"
        Me.colC2.Name = "colC2"
        Me.colC2.OptionsColumn.AllowEdit = False
        Me.colC2.OptionsColumn.AllowFocus = False
        Me.colC2.Visible = True
        Me.colC2.VisibleIndex = 1
        Me.colC2.Width = 76
        '
        'colC3
        '
        Me.colC3.AppearanceCell.Options.UseTextOptions = True
        Me.colC3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colC3.AppearanceHeader.Options.UseTextOptions = True
        Me.colC3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colC3.FieldName = "JM"
        Me.colC3.Name = "colC3"
        Me.colC3.OptionsColumn.AllowEdit = False
        Me.colC3.OptionsColumn.AllowFocus = False
        Me.colC3.OptionsColumn.FixedWidth = True
        Me.colC3.Visible = True
        Me.colC3.VisibleIndex = 2
        Me.colC3.Width = 47
        '
        'colC4
        '
        Me.colC4.AppearanceCell.Options.UseTextOptions = True
        Me.colC4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colC4.AppearanceHeader.Options.UseTextOptions = True
        Me.colC4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colC4.DisplayFormat.FormatString = "n2"
        Me.colC4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colC4.FieldName = "Cijena"
        Me.colC4.Name = "colC4"
        Me.colC4.OptionsColumn.AllowEdit = False
        Me.colC4.OptionsColumn.AllowFocus = False
        Me.colC4.Visible = True
        Me.colC4.VisibleIndex = 3
        Me.colC4.Width = 40
        '
        'colC5
        '
        Me.colC5.AppearanceCell.Options.UseTextOptions = True
        Me.colC5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colC5.AppearanceHeader.Options.UseTextOptions = True
        Me.colC5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colC5.DisplayFormat.FormatString = "n3"
        Me.colC5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colC5.FieldName = "Normativ"
        Me.colC5.Name = "colC5"
        Me.colC5.OptionsColumn.AllowEdit = False
        Me.colC5.OptionsColumn.AllowFocus = False
        Me.colC5.Visible = True
        Me.colC5.VisibleIndex = 4
        Me.colC5.Width = 38
        '
        'colC6
        '
        Me.colC6.AppearanceCell.Options.UseTextOptions = True
        Me.colC6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colC6.AppearanceHeader.Options.UseTextOptions = True
        Me.colC6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colC6.DisplayFormat.FormatString = "n2"
        Me.colC6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colC6.FieldName = "Iznos"
        Me.colC6.Name = "colC6"
        Me.colC6.OptionsColumn.AllowEdit = False
        Me.colC6.OptionsColumn.AllowFocus = False
        Me.colC6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Iznos", "{0:n2}")})
        Me.colC6.Visible = True
        Me.colC6.VisibleIndex = 5
        Me.colC6.Width = 45
        '
        'GCMat
        '
        Me.GCMat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCMat.Location = New System.Drawing.Point(248, 3)
        Me.GCMat.MainView = Me.GVMat
        Me.GCMat.Name = "GCMat"
        Me.GCMat.Size = New System.Drawing.Size(279, 177)
        Me.GCMat.TabIndex = 89
        Me.GCMat.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMat})
        '
        'GVMat
        '
        Me.GVMat.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colB1, Me.colB2, Me.colB3, Me.colB4, Me.colB5, Me.colB6})
        Me.GVMat.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVMat.GridControl = Me.GCMat
        Me.GVMat.Name = "GVMat"
        Me.GVMat.OptionsBehavior.Editable = False
        Me.GVMat.OptionsBehavior.ReadOnly = True
        Me.GVMat.OptionsLayout.StoreAllOptions = True
        Me.GVMat.OptionsLayout.StoreAppearance = True
        Me.GVMat.OptionsNavigation.UseTabKey = False
        Me.GVMat.OptionsView.ShowFooter = True
        Me.GVMat.OptionsView.ShowGroupPanel = False
        Me.GVMat.OptionsView.ShowIndicator = False
        '
        'colB1
        '
        Me.colB1.FieldName = "MaterijalID"
        Me.colB1.Name = "colB1"
        Me.colB1.OptionsColumn.AllowEdit = False
        Me.colB1.OptionsColumn.AllowFocus = False
        Me.colB1.Visible = True
        Me.colB1.VisibleIndex = 0
        Me.colB1.Width = 38
        '
        'colB2
        '
        Me.colB2.AppearanceCell.Options.UseTextOptions = True
        Me.colB2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colB2.AppearanceHeader.Options.UseTextOptions = True
        Me.colB2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colB2.FieldName = "Naziv"
        Me.colB2.Name = "colB2"
        Me.colB2.OptionsColumn.AllowEdit = False
        Me.colB2.OptionsColumn.AllowFocus = False
        Me.colB2.Visible = True
        Me.colB2.VisibleIndex = 1
        Me.colB2.Width = 76
        '
        'colB3
        '
        Me.colB3.AppearanceCell.Options.UseTextOptions = True
        Me.colB3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colB3.AppearanceHeader.Options.UseTextOptions = True
        Me.colB3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colB3.FieldName = "JM"
        Me.colB3.Name = "colB3"
        Me.colB3.OptionsColumn.AllowEdit = False
        Me.colB3.OptionsColumn.AllowFocus = False
        Me.colB3.OptionsColumn.FixedWidth = True
        Me.colB3.Visible = True
        Me.colB3.VisibleIndex = 2
        Me.colB3.Width = 47
        '
        'colB4
        '
        Me.colB4.AppearanceCell.Options.UseTextOptions = True
        Me.colB4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB4.AppearanceHeader.Options.UseTextOptions = True
        Me.colB4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB4.DisplayFormat.FormatString = "n2"
        Me.colB4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB4.FieldName = "Cijena"
        Me.colB4.Name = "colB4"
        Me.colB4.OptionsColumn.AllowEdit = False
        Me.colB4.OptionsColumn.AllowFocus = False
        Me.colB4.Visible = True
        Me.colB4.VisibleIndex = 3
        Me.colB4.Width = 40
        '
        'colB5
        '
        Me.colB5.AppearanceCell.Options.UseTextOptions = True
        Me.colB5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB5.AppearanceHeader.Options.UseTextOptions = True
        Me.colB5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB5.DisplayFormat.FormatString = "n3"
        Me.colB5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB5.FieldName = "Normativ"
        Me.colB5.Name = "colB5"
        Me.colB5.OptionsColumn.AllowEdit = False
        Me.colB5.OptionsColumn.AllowFocus = False
        Me.colB5.Visible = True
        Me.colB5.VisibleIndex = 4
        Me.colB5.Width = 38
        '
        'colB6
        '
        Me.colB6.AppearanceCell.Options.UseTextOptions = True
        Me.colB6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB6.AppearanceHeader.Options.UseTextOptions = True
        Me.colB6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colB6.DisplayFormat.FormatString = "n2"
        Me.colB6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colB6.FieldName = "Iznos"
        Me.colB6.Name = "colB6"
        Me.colB6.OptionsColumn.AllowEdit = False
        Me.colB6.OptionsColumn.AllowFocus = False
        Me.colB6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Iznos", "{0:n2}")})
        Me.colB6.Visible = True
        Me.colB6.VisibleIndex = 5
        Me.colB6.Width = 45
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(21, 141)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(36, 13)
        Me.lblIznos.TabIndex = 87
        Me.lblIznos.Text = "lblIznos"
        '
        'ceIznos
        '
        Me.ceIznos.EnterMoveNextControl = True
        Me.ceIznos.Location = New System.Drawing.Point(97, 138)
        Me.ceIznos.MenuManager = Me.BarManager1
        Me.ceIznos.Name = "ceIznos"
        Me.ceIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.EditFormat.FormatString = "n2"
        Me.ceIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.Mask.EditMask = "n2"
        Me.ceIznos.Properties.Precision = 2
        Me.ceIznos.Size = New System.Drawing.Size(100, 20)
        Me.ceIznos.TabIndex = 6
        '
        'btnNewNorme
        '
        Me.btnNewNorme.Location = New System.Drawing.Point(21, 340)
        Me.btnNewNorme.Name = "btnNewNorme"
        Me.btnNewNorme.Size = New System.Drawing.Size(90, 24)
        Me.btnNewNorme.TabIndex = 85
        Me.btnNewNorme.Text = ">>>"
        '
        'GCNorme
        '
        Me.GCNorme.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNorme.Location = New System.Drawing.Point(21, 196)
        Me.GCNorme.MainView = Me.GVNorme
        Me.GCNorme.Name = "GCNorme"
        Me.GCNorme.Size = New System.Drawing.Size(817, 144)
        Me.GCNorme.TabIndex = 84
        Me.GCNorme.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNorme})
        '
        'GVNorme
        '
        Me.GVNorme.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNormaID, Me.colNazivNorme, Me.colJMNorme, Me.colKoefRad, Me.colKoefMat, Me.colKoefMas})
        Me.GVNorme.GridControl = Me.GCNorme
        Me.GVNorme.Name = "GVNorme"
        Me.GVNorme.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        Me.GVNorme.OptionsLayout.StoreAllOptions = True
        Me.GVNorme.OptionsLayout.StoreAppearance = True
        Me.GVNorme.OptionsNavigation.UseTabKey = False
        Me.GVNorme.OptionsView.ShowGroupPanel = False
        Me.GVNorme.OptionsView.ShowIndicator = False
        '
        'colNormaID
        '
        Me.colNormaID.FieldName = "NormaID"
        Me.colNormaID.Name = "colNormaID"
        Me.colNormaID.OptionsColumn.AllowEdit = False
        Me.colNormaID.OptionsColumn.AllowFocus = False
        Me.colNormaID.Visible = True
        Me.colNormaID.VisibleIndex = 0
        Me.colNormaID.Width = 69
        '
        'colNazivNorme
        '
        Me.colNazivNorme.FieldName = "Opis"
        Me.colNazivNorme.Name = "colNazivNorme"
        Me.colNazivNorme.OptionsColumn.AllowEdit = False
        Me.colNazivNorme.OptionsColumn.AllowFocus = False
        Me.colNazivNorme.Visible = True
        Me.colNazivNorme.VisibleIndex = 1
        Me.colNazivNorme.Width = 575
        '
        'colJMNorme
        '
        Me.colJMNorme.FieldName = "JM"
        Me.colJMNorme.Name = "colJMNorme"
        Me.colJMNorme.OptionsColumn.AllowEdit = False
        Me.colJMNorme.OptionsColumn.AllowFocus = False
        Me.colJMNorme.OptionsColumn.FixedWidth = True
        Me.colJMNorme.Visible = True
        Me.colJMNorme.VisibleIndex = 2
        Me.colJMNorme.Width = 40
        '
        'colKoefRad
        '
        Me.colKoefRad.AppearanceCell.Options.UseTextOptions = True
        Me.colKoefRad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKoefRad.AppearanceHeader.Options.UseTextOptions = True
        Me.colKoefRad.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKoefRad.DisplayFormat.FormatString = "n3"
        Me.colKoefRad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKoefRad.FieldName = "KoefRad"
        Me.colKoefRad.Name = "colKoefRad"
        Me.colKoefRad.Visible = True
        Me.colKoefRad.VisibleIndex = 3
        Me.colKoefRad.Width = 84
        '
        'colKoefMat
        '
        Me.colKoefMat.AppearanceCell.Options.UseTextOptions = True
        Me.colKoefMat.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKoefMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colKoefMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKoefMat.DisplayFormat.FormatString = "n3"
        Me.colKoefMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKoefMat.FieldName = "KoefMat"
        Me.colKoefMat.Name = "colKoefMat"
        Me.colKoefMat.Visible = True
        Me.colKoefMat.VisibleIndex = 4
        Me.colKoefMat.Width = 85
        '
        'colKoefMas
        '
        Me.colKoefMas.AppearanceCell.Options.UseTextOptions = True
        Me.colKoefMas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKoefMas.AppearanceHeader.Options.UseTextOptions = True
        Me.colKoefMas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKoefMas.DisplayFormat.FormatString = "n3"
        Me.colKoefMas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKoefMas.FieldName = "KoefMas"
        Me.colKoefMas.Name = "colKoefMas"
        Me.colKoefMas.Visible = True
        Me.colKoefMas.VisibleIndex = 5
        '
        'lblVrsta
        '
        Me.lblVrsta.Location = New System.Drawing.Point(21, 13)
        Me.lblVrsta.Name = "lblVrsta"
        Me.lblVrsta.Size = New System.Drawing.Size(35, 13)
        Me.lblVrsta.TabIndex = 69
        Me.lblVrsta.Text = "lblVrsta"
        '
        'cboVrsta
        '
        Me.cboVrsta.EnterMoveNextControl = True
        Me.cboVrsta.Location = New System.Drawing.Point(97, 10)
        Me.cboVrsta.Name = "cboVrsta"
        Me.cboVrsta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrsta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrsta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrsta.Properties.NullText = ""
        Me.cboVrsta.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboVrsta.Properties.ShowFooter = False
        Me.cboVrsta.Properties.ShowHeader = False
        Me.cboVrsta.Size = New System.Drawing.Size(100, 20)
        Me.cboVrsta.TabIndex = 1
        '
        'lblKooperant
        '
        Me.lblKooperant.Location = New System.Drawing.Point(21, 167)
        Me.lblKooperant.Name = "lblKooperant"
        Me.lblKooperant.Size = New System.Drawing.Size(60, 13)
        Me.lblKooperant.TabIndex = 67
        Me.lblKooperant.Text = "lblKooperant"
        '
        'cboKooperant
        '
        Me.cboKooperant.EnterMoveNextControl = True
        Me.cboKooperant.Location = New System.Drawing.Point(97, 164)
        Me.cboKooperant.Name = "cboKooperant"
        Me.cboKooperant.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboKooperant.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboKooperant.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKooperant.Properties.NullText = ""
        Me.cboKooperant.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboKooperant.Properties.ShowFooter = False
        Me.cboKooperant.Properties.ShowHeader = False
        Me.cboKooperant.Size = New System.Drawing.Size(100, 20)
        Me.cboKooperant.TabIndex = 7
        '
        'lblCijena
        '
        Me.lblCijena.Location = New System.Drawing.Point(21, 115)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Size = New System.Drawing.Size(40, 13)
        Me.lblCijena.TabIndex = 65
        Me.lblCijena.Text = "lblCijena"
        '
        'ceCijena
        '
        Me.ceCijena.EnterMoveNextControl = True
        Me.ceCijena.Location = New System.Drawing.Point(97, 112)
        Me.ceCijena.MenuManager = Me.BarManager1
        Me.ceCijena.Name = "ceCijena"
        Me.ceCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.EditFormat.FormatString = "n2"
        Me.ceCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.Mask.EditMask = "n2"
        Me.ceCijena.Properties.Precision = 2
        Me.ceCijena.Size = New System.Drawing.Size(100, 20)
        Me.ceCijena.TabIndex = 5
        '
        'lblKol
        '
        Me.lblKol.Location = New System.Drawing.Point(21, 89)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(24, 13)
        Me.lblKol.TabIndex = 63
        Me.lblKol.Text = "lblKol"
        '
        'ceKol
        '
        Me.ceKol.EnterMoveNextControl = True
        Me.ceKol.Location = New System.Drawing.Point(97, 86)
        Me.ceKol.MenuManager = Me.BarManager1
        Me.ceKol.Name = "ceKol"
        Me.ceKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKol.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKol.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol.Properties.EditFormat.FormatString = "n2"
        Me.ceKol.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKol.Properties.Mask.EditMask = "n2"
        Me.ceKol.Properties.Precision = 2
        Me.ceKol.Size = New System.Drawing.Size(100, 20)
        Me.ceKol.TabIndex = 4
        '
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(21, 63)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 61
        Me.lblJM.Text = "lblJM"
        '
        'txtJM
        '
        Me.txtJM.EnterMoveNextControl = True
        Me.txtJM.Location = New System.Drawing.Point(97, 60)
        Me.txtJM.MenuManager = Me.BarManager1
        Me.txtJM.Name = "txtJM"
        Me.txtJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJM.Properties.MaxLength = 3
        Me.txtJM.Size = New System.Drawing.Size(100, 20)
        Me.txtJM.TabIndex = 3
        '
        'txtOpisStavke
        '
        Me.txtOpisStavke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOpisStavke.EnterMoveNextControl = True
        Me.txtOpisStavke.Location = New System.Drawing.Point(206, 10)
        Me.txtOpisStavke.MenuManager = Me.BarManager1
        Me.txtOpisStavke.Name = "txtOpisStavke"
        Me.txtOpisStavke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpisStavke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpisStavke.Properties.MaxLength = 1000
        Me.txtOpisStavke.Size = New System.Drawing.Size(536, 176)
        Me.txtOpisStavke.TabIndex = 8
        Me.txtOpisStavke.UseOptimizedRendering = True
        '
        'txtRBR
        '
        Me.txtRBR.EnterMoveNextControl = True
        Me.txtRBR.Location = New System.Drawing.Point(97, 36)
        Me.txtRBR.MenuManager = Me.BarManager1
        Me.txtRBR.Name = "txtRBR"
        Me.txtRBR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRBR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRBR.Properties.MaxLength = 20
        Me.txtRBR.Size = New System.Drawing.Size(100, 20)
        Me.txtRBR.TabIndex = 2
        '
        'lblRBr
        '
        Me.lblRBr.Location = New System.Drawing.Point(21, 39)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Size = New System.Drawing.Size(27, 13)
        Me.lblRBr.TabIndex = 56
        Me.lblRBr.Text = "lblRBr"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(748, 565)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziSta.TabIndex = 55
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.Location = New System.Drawing.Point(652, 565)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiSta.TabIndex = 54
        Me.btnSnimiSta.Text = "btnSnimiSta"
        '
        'imlPopup
        '
        Me.imlPopup.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imlPopup.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlPopup.TransparentColor = System.Drawing.Color.Transparent
        '
        'PrintGControl
        '
        Me.PrintGControl.Links.AddRange(New Object() {Me.pcRadAll, Me.pcMaterijalAll, Me.pcMasAll})
        '
        'pcRadAll
        '
        Me.pcRadAll.Component = Me.GCRad
        Me.pcRadAll.ImageCollection.ImageStream = CType(resources.GetObject("pcRadAll.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.pcRadAll.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.pcRadAll.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.pcRadAll.PrintingSystemBase = Me.PrintGControl
        '
        'pcMaterijalAll
        '
        Me.pcMaterijalAll.Component = Me.GCMat
        Me.pcMaterijalAll.ImageCollection.ImageStream = CType(resources.GetObject("pcMaterijalAll.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.pcMaterijalAll.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.pcMaterijalAll.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.pcMaterijalAll.PrintingSystemBase = Me.PrintGControl
        '
        'pcMasAll
        '
        Me.pcMasAll.Component = Me.GCMas
        Me.pcMasAll.ImageCollection.ImageStream = CType(resources.GetObject("pcMasAll.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.pcMasAll.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.pcMasAll.PrintingSystemBase = Me.PrintGControl
        '
        'BuildPonudeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(980, 611)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.TableLayout)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(988, 645)
        Me.Name = "BuildPonudeForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BuildPonudeForm"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        Me.TableLayout.ResumeLayout(False)
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKoef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        Me.pnlSta.PerformLayout()
        CType(Me.txtRadnici.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDinKraj.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDinKraj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDinPocetak.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDinPocetak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GCRad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVRad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCMas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVMas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCMat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVMat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNorme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVNorme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKooperant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpisStavke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRBR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcRadAll.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcMaterijalAll.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcMasAll.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
