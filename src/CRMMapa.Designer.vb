<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMMapa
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMMapa))
        Me.ImageTilesLayer2 = New DevExpress.XtraMap.ImageTilesLayer()
        Me.BingMapDataProvider2 = New DevExpress.XtraMap.BingMapDataProvider()
        Me.Mapa = New DevExpress.XtraMap.MapControl()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ToolTip = New DevExpress.Utils.ToolTipController(Me.components)
        Me.btnOsvjeziKomercijalistu = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpKomercijalisti = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCKomercijalisti = New DevExpress.XtraEditors.GroupControl()
        Me.btnKretanjeKoemrc = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.TogglePartneri = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.GVPartneri = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCRM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_VR_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnerNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVrstaCRM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_OTACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_ODGOVOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_VRIJEMEOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_VRIJEMEDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTrajanjePosjete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_LATITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_LONGITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_LATITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_LONGITUDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUdaljenost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRM_ANDROID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardView = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.crdP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdDrzavaPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKIF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_USISTEMUPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PIB_LK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ISZABRANJENEFAKTURE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TogleGrid = New DevExpress.XtraEditors.ToggleSwitch()
        Me.panelGrid = New DevExpress.XtraEditors.PanelControl()
        CType(Me.Mapa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKomercijalisti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCKomercijalisti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCKomercijalisti.SuspendLayout()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TogglePartneri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TogleGrid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelGrid.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageTilesLayer2
        '
        Me.ImageTilesLayer2.DataProvider = Me.BingMapDataProvider2
        Me.ImageTilesLayer2.Name = "TilesLayer"
        '
        'BingMapDataProvider2
        '
        Me.BingMapDataProvider2.BingKey = bingKljuc
        '
        '
        '
        Me.BingMapDataProvider2.CacheOptions.DiskExpireTime = System.TimeSpan.Parse("12:00:00")
        Me.BingMapDataProvider2.CacheOptions.DiskFolder = "C:\Temp\Mape"
        Me.BingMapDataProvider2.CacheOptions.DiskLimit = CType(500, Long)
        Me.BingMapDataProvider2.CacheOptions.MemoryLimit = CType(512, Long)
        '
        'Mapa
        '
        Me.Mapa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Mapa.CenterPoint = CType(New DevExpress.XtraMap.GeoPoint(43.8809627R, 18.3950188R), DevExpress.Map.CoordPoint)
        Me.Mapa.ImageList = Me.ImageCollection1
        Me.Mapa.Layers.Add(Me.ImageTilesLayer2)
        Me.Mapa.Location = New System.Drawing.Point(12, 78)
        Me.Mapa.Name = "Mapa"
        Me.Mapa.Size = New System.Drawing.Size(1182, 620)
        Me.Mapa.TabIndex = 3
        Me.Mapa.ToolTipController = Me.ToolTip
        Me.Mapa.ZoomLevel = 10.0R
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "posjeta36.png")
        Me.ImageCollection1.InsertGalleryImage("geopoint_32x32.png", "images/maps/geopoint_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/maps/geopoint_32x32.png"), 1)
        Me.ImageCollection1.Images.SetKeyName(1, "geopoint_32x32.png")
        Me.ImageCollection1.Images.SetKeyName(2, "pin-36.png")
        '
        'ToolTip
        '
        Me.ToolTip.Rounded = True
        Me.ToolTip.ToolTipLocation = CType(5, DevExpress.Utils.ToolTipLocation)
        Me.ToolTip.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'btnOsvjeziKomercijalistu
        '
        Me.btnOsvjeziKomercijalistu.Location = New System.Drawing.Point(589, 33)
        Me.btnOsvjeziKomercijalistu.Name = "btnOsvjeziKomercijalistu"
        Me.btnOsvjeziKomercijalistu.Size = New System.Drawing.Size(96, 23)
        Me.btnOsvjeziKomercijalistu.TabIndex = 5
        Me.btnOsvjeziKomercijalistu.Text = "osvjezi"
        '
        'LookUpKomercijalisti
        '
        Me.LookUpKomercijalisti.EnterMoveNextControl = True
        Me.LookUpKomercijalisti.Location = New System.Drawing.Point(5, 35)
        Me.LookUpKomercijalisti.Name = "LookUpKomercijalisti"
        Me.LookUpKomercijalisti.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpKomercijalisti.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpKomercijalisti.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKomercijalisti.Properties.DropDownRows = 10
        Me.LookUpKomercijalisti.Properties.ImmediatePopup = True
        Me.LookUpKomercijalisti.Properties.NullText = ""
        Me.LookUpKomercijalisti.Properties.ShowFooter = False
        Me.LookUpKomercijalisti.Properties.ShowHeader = False
        Me.LookUpKomercijalisti.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpKomercijalisti.Size = New System.Drawing.Size(191, 20)
        Me.LookUpKomercijalisti.TabIndex = 0
        '
        'GCKomercijalisti
        '
        Me.GCKomercijalisti.Controls.Add(Me.btnKretanjeKoemrc)
        Me.GCKomercijalisti.Controls.Add(Me.lblDoDatuma)
        Me.GCKomercijalisti.Controls.Add(Me.deOdDatuma)
        Me.GCKomercijalisti.Controls.Add(Me.deDodatuma)
        Me.GCKomercijalisti.Controls.Add(Me.lblOdDatuma)
        Me.GCKomercijalisti.Controls.Add(Me.LookUpKomercijalisti)
        Me.GCKomercijalisti.Controls.Add(Me.btnOsvjeziKomercijalistu)
        Me.GCKomercijalisti.Location = New System.Drawing.Point(12, 8)
        Me.GCKomercijalisti.Name = "GCKomercijalisti"
        Me.GCKomercijalisti.Size = New System.Drawing.Size(805, 65)
        Me.GCKomercijalisti.TabIndex = 0
        Me.GCKomercijalisti.Text = "Komercijalisti"
        '
        'btnKretanjeKoemrc
        '
        Me.btnKretanjeKoemrc.Location = New System.Drawing.Point(691, 33)
        Me.btnKretanjeKoemrc.Name = "btnKretanjeKoemrc"
        Me.btnKretanjeKoemrc.Size = New System.Drawing.Size(96, 23)
        Me.btnKretanjeKoemrc.TabIndex = 6
        Me.btnKretanjeKoemrc.Text = "kretanje"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(400, 38)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 3
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(268, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 2
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(459, 35)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 34, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 4
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(208, 38)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 1
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'TogglePartneri
        '
        Me.TogglePartneri.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TogglePartneri.Location = New System.Drawing.Point(948, 48)
        Me.TogglePartneri.Name = "TogglePartneri"
        Me.TogglePartneri.Properties.OffText = "Prikaži partnere"
        Me.TogglePartneri.Properties.OnText = "Ne prikazuj partnere"
        Me.TogglePartneri.Size = New System.Drawing.Size(218, 18)
        Me.TogglePartneri.TabIndex = 1
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1171, 12)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 2
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.Location = New System.Drawing.Point(0, 0)
        Me.GCPartneri.MainView = Me.GVPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(1182, 565)
        Me.GCPartneri.TabIndex = 0
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPartneri, Me.CardView})
        '
        'GVPartneri
        '
        Me.GVPartneri.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCRM_ID, Me.colCRM_VR_ID, Me.colCRM_PARTNER, Me.colPartnerNaziv, Me.colVrstaCRM, Me.colCRM_SIFRA, Me.colCRM_NAPOMENA, Me.colCRM_STATUS, Me.colCRM_DATUM_VRIJEME, Me.colCRM_OTACID, Me.colCRM_ODGOVOR, Me.colCRM_VRIJEMEOD, Me.colCRM_VRIJEMEDO, Me.colTrajanjePosjete, Me.colCRM_LATITUDE, Me.colCRM_LONGITUDE, Me.colCRM_DATUM, Me.colP_LATITUDE, Me.colP_LONGITUDE, Me.colUdaljenost, Me.colDOK, Me.colRMZ_DATDOK, Me.colRMZ_VD, Me.colUserName, Me.colCRM_ANDROID})
        Me.GVPartneri.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVPartneri.GridControl = Me.GCPartneri
        Me.GVPartneri.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GVPartneri.Name = "GVPartneri"
        Me.GVPartneri.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVPartneri.OptionsLayout.StoreAllOptions = True
        Me.GVPartneri.OptionsLayout.StoreAppearance = True
        Me.GVPartneri.OptionsNavigation.UseTabKey = False
        Me.GVPartneri.OptionsView.ShowAutoFilterRow = True
        Me.GVPartneri.OptionsView.ShowGroupPanel = False
        Me.GVPartneri.OptionsView.ShowIndicator = False
        Me.GVPartneri.OptionsView.ShowViewCaption = True
        Me.GVPartneri.ViewCaption = "Posjete i kreiranje dokumenata"
        '
        'colCRM_ID
        '
        Me.colCRM_ID.Caption = "ID"
        Me.colCRM_ID.FieldName = "CRM_ID"
        Me.colCRM_ID.Name = "colCRM_ID"
        Me.colCRM_ID.OptionsColumn.AllowEdit = False
        Me.colCRM_ID.OptionsColumn.AllowFocus = False
        Me.colCRM_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCRM_VR_ID
        '
        Me.colCRM_VR_ID.FieldName = "CRM_VR_ID"
        Me.colCRM_VR_ID.Name = "colCRM_VR_ID"
        Me.colCRM_VR_ID.OptionsColumn.AllowEdit = False
        Me.colCRM_VR_ID.OptionsColumn.AllowFocus = False
        Me.colCRM_VR_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCRM_PARTNER
        '
        Me.colCRM_PARTNER.FieldName = "CRM_PARTNER"
        Me.colCRM_PARTNER.Name = "colCRM_PARTNER"
        Me.colCRM_PARTNER.OptionsColumn.AllowEdit = False
        Me.colCRM_PARTNER.OptionsColumn.AllowFocus = False
        Me.colCRM_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPartnerNaziv
        '
        Me.colPartnerNaziv.FieldName = "PartnerNaziv"
        Me.colPartnerNaziv.Name = "colPartnerNaziv"
        Me.colPartnerNaziv.OptionsColumn.AllowEdit = False
        Me.colPartnerNaziv.OptionsColumn.AllowFocus = False
        Me.colPartnerNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPartnerNaziv.Visible = True
        Me.colPartnerNaziv.VisibleIndex = 0
        '
        'colVrstaCRM
        '
        Me.colVrstaCRM.FieldName = "VrstaCRM"
        Me.colVrstaCRM.Name = "colVrstaCRM"
        Me.colVrstaCRM.OptionsColumn.AllowEdit = False
        Me.colVrstaCRM.OptionsColumn.AllowFocus = False
        Me.colVrstaCRM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVrstaCRM.Visible = True
        Me.colVrstaCRM.VisibleIndex = 1
        '
        'colCRM_SIFRA
        '
        Me.colCRM_SIFRA.FieldName = "CRM_SIFRA"
        Me.colCRM_SIFRA.Name = "colCRM_SIFRA"
        Me.colCRM_SIFRA.OptionsColumn.AllowEdit = False
        Me.colCRM_SIFRA.OptionsColumn.AllowFocus = False
        Me.colCRM_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colCRM_NAPOMENA
        '
        Me.colCRM_NAPOMENA.FieldName = "CRM_NAPOMENA"
        Me.colCRM_NAPOMENA.Name = "colCRM_NAPOMENA"
        Me.colCRM_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colCRM_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colCRM_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCRM_NAPOMENA.Visible = True
        Me.colCRM_NAPOMENA.VisibleIndex = 2
        '
        'colCRM_STATUS
        '
        Me.colCRM_STATUS.FieldName = "CRM_STATUS"
        Me.colCRM_STATUS.Name = "colCRM_STATUS"
        Me.colCRM_STATUS.OptionsColumn.AllowEdit = False
        Me.colCRM_STATUS.OptionsColumn.AllowFocus = False
        Me.colCRM_STATUS.OptionsColumn.ShowInCustomizationForm = False
        Me.colCRM_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colCRM_DATUM_VRIJEME
        '
        Me.colCRM_DATUM_VRIJEME.DisplayFormat.FormatString = "g"
        Me.colCRM_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCRM_DATUM_VRIJEME.FieldName = "CRM_DATUM_VRIJEME"
        Me.colCRM_DATUM_VRIJEME.Name = "colCRM_DATUM_VRIJEME"
        Me.colCRM_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colCRM_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        '
        'colCRM_OTACID
        '
        Me.colCRM_OTACID.FieldName = "CRM_OTACID"
        Me.colCRM_OTACID.Name = "colCRM_OTACID"
        Me.colCRM_OTACID.OptionsColumn.AllowEdit = False
        Me.colCRM_OTACID.OptionsColumn.AllowFocus = False
        Me.colCRM_OTACID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCRM_ODGOVOR
        '
        Me.colCRM_ODGOVOR.FieldName = "CRM_ODGOVOR"
        Me.colCRM_ODGOVOR.Name = "colCRM_ODGOVOR"
        Me.colCRM_ODGOVOR.OptionsColumn.AllowEdit = False
        Me.colCRM_ODGOVOR.OptionsColumn.AllowFocus = False
        Me.colCRM_ODGOVOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCRM_ODGOVOR.Visible = True
        Me.colCRM_ODGOVOR.VisibleIndex = 3
        '
        'colCRM_VRIJEMEOD
        '
        Me.colCRM_VRIJEMEOD.DisplayFormat.FormatString = "g"
        Me.colCRM_VRIJEMEOD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCRM_VRIJEMEOD.FieldName = "CRM_VRIJEMEOD"
        Me.colCRM_VRIJEMEOD.Name = "colCRM_VRIJEMEOD"
        Me.colCRM_VRIJEMEOD.OptionsColumn.AllowEdit = False
        Me.colCRM_VRIJEMEOD.OptionsColumn.AllowFocus = False
        Me.colCRM_VRIJEMEOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCRM_VRIJEMEOD.Visible = True
        Me.colCRM_VRIJEMEOD.VisibleIndex = 4
        '
        'colCRM_VRIJEMEDO
        '
        Me.colCRM_VRIJEMEDO.DisplayFormat.FormatString = "g"
        Me.colCRM_VRIJEMEDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCRM_VRIJEMEDO.FieldName = "CRM_VRIJEMEDO"
        Me.colCRM_VRIJEMEDO.Name = "colCRM_VRIJEMEDO"
        Me.colCRM_VRIJEMEDO.OptionsColumn.AllowEdit = False
        Me.colCRM_VRIJEMEDO.OptionsColumn.AllowFocus = False
        Me.colCRM_VRIJEMEDO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCRM_VRIJEMEDO.Visible = True
        Me.colCRM_VRIJEMEDO.VisibleIndex = 5
        '
        'colTrajanjePosjete
        '
        Me.colTrajanjePosjete.FieldName = "TrajanjePosjete"
        Me.colTrajanjePosjete.Name = "colTrajanjePosjete"
        Me.colTrajanjePosjete.OptionsColumn.AllowEdit = False
        Me.colTrajanjePosjete.OptionsColumn.AllowFocus = False
        Me.colTrajanjePosjete.Visible = True
        Me.colTrajanjePosjete.VisibleIndex = 6
        '
        'colCRM_LATITUDE
        '
        Me.colCRM_LATITUDE.FieldName = "CRM_LATITUDE"
        Me.colCRM_LATITUDE.Name = "colCRM_LATITUDE"
        Me.colCRM_LATITUDE.OptionsColumn.AllowEdit = False
        Me.colCRM_LATITUDE.OptionsColumn.AllowFocus = False
        Me.colCRM_LATITUDE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCRM_LATITUDE.Visible = True
        Me.colCRM_LATITUDE.VisibleIndex = 7
        '
        'colCRM_LONGITUDE
        '
        Me.colCRM_LONGITUDE.FieldName = "CRM_LONGITUDE"
        Me.colCRM_LONGITUDE.Name = "colCRM_LONGITUDE"
        Me.colCRM_LONGITUDE.OptionsColumn.AllowEdit = False
        Me.colCRM_LONGITUDE.OptionsColumn.AllowFocus = False
        Me.colCRM_LONGITUDE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCRM_LONGITUDE.Visible = True
        Me.colCRM_LONGITUDE.VisibleIndex = 8
        '
        'colCRM_DATUM
        '
        Me.colCRM_DATUM.DisplayFormat.FormatString = "g"
        Me.colCRM_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCRM_DATUM.FieldName = "CRM_DATUM"
        Me.colCRM_DATUM.Name = "colCRM_DATUM"
        Me.colCRM_DATUM.OptionsColumn.AllowEdit = False
        Me.colCRM_DATUM.OptionsColumn.AllowFocus = False
        '
        'colP_LATITUDE
        '
        Me.colP_LATITUDE.FieldName = "P_LATITUDE"
        Me.colP_LATITUDE.Name = "colP_LATITUDE"
        Me.colP_LATITUDE.OptionsColumn.AllowEdit = False
        Me.colP_LATITUDE.OptionsColumn.AllowFocus = False
        Me.colP_LATITUDE.OptionsColumn.ShowInCustomizationForm = False
        Me.colP_LATITUDE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_LONGITUDE
        '
        Me.colP_LONGITUDE.FieldName = "P_LONGITUDE"
        Me.colP_LONGITUDE.Name = "colP_LONGITUDE"
        Me.colP_LONGITUDE.OptionsColumn.AllowEdit = False
        Me.colP_LONGITUDE.OptionsColumn.AllowFocus = False
        Me.colP_LONGITUDE.OptionsColumn.ShowInCustomizationForm = False
        Me.colP_LONGITUDE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUdaljenost
        '
        Me.colUdaljenost.FieldName = "Udaljenost"
        Me.colUdaljenost.Name = "colUdaljenost"
        Me.colUdaljenost.OptionsColumn.AllowEdit = False
        Me.colUdaljenost.OptionsColumn.AllowFocus = False
        Me.colUdaljenost.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUdaljenost.Visible = True
        Me.colUdaljenost.VisibleIndex = 9
        '
        'colDOK
        '
        Me.colDOK.FieldName = "DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 10
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 11
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUserName
        '
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsColumn.AllowEdit = False
        Me.colUserName.OptionsColumn.AllowFocus = False
        Me.colUserName.OptionsColumn.ShowInCustomizationForm = False
        Me.colUserName.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colCRM_ANDROID
        '
        Me.colCRM_ANDROID.FieldName = "CRM_ANDROID"
        Me.colCRM_ANDROID.Name = "colCRM_ANDROID"
        Me.colCRM_ANDROID.OptionsColumn.AllowEdit = False
        Me.colCRM_ANDROID.OptionsColumn.AllowFocus = False
        Me.colCRM_ANDROID.OptionsColumn.ShowInCustomizationForm = False
        '
        'CardView
        '
        Me.CardView.CardCaptionFormat = "{2}"
        Me.CardView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.crdP_SIFRA, Me.crdP_NAZIV, Me.crdG_GRADIME, Me.crdP_TEL, Me.crdP_FAX, Me.crdP_MOB, Me.crdP_TIP, Me.crdP_TIPNAZIV, Me.crdP_TIPPARTNERA, Me.crdDrzavaPartnera, Me.crdP_PDVKNJIGAKIF, Me.crdP_PDVKNJIGAKUF, Me.crdP_USISTEMUPDV, Me.crdP_UPOZORENJE, Me.crdP_ULICA, Me.crdP_ZIP, Me.crdP_PIB_LK, Me.crdP_JIB, Me.crdP_ISZABRANJENEFAKTURE})
        Me.CardView.GridControl = Me.GCPartneri
        Me.CardView.Name = "CardView"
        Me.CardView.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView.OptionsBehavior.Editable = False
        Me.CardView.OptionsBehavior.FieldAutoHeight = True
        Me.CardView.OptionsView.ShowCardExpandButton = False
        Me.CardView.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'crdP_SIFRA
        '
        Me.crdP_SIFRA.FieldName = "P_SIFRA"
        Me.crdP_SIFRA.Name = "crdP_SIFRA"
        Me.crdP_SIFRA.OptionsColumn.AllowEdit = False
        Me.crdP_SIFRA.OptionsColumn.AllowFocus = False
        Me.crdP_SIFRA.Visible = True
        Me.crdP_SIFRA.VisibleIndex = 0
        '
        'crdP_NAZIV
        '
        Me.crdP_NAZIV.FieldName = "P_NAZIV"
        Me.crdP_NAZIV.Name = "crdP_NAZIV"
        Me.crdP_NAZIV.OptionsColumn.AllowEdit = False
        Me.crdP_NAZIV.OptionsColumn.AllowFocus = False
        Me.crdP_NAZIV.Visible = True
        Me.crdP_NAZIV.VisibleIndex = 1
        '
        'crdG_GRADIME
        '
        Me.crdG_GRADIME.FieldName = "G_GRADIME"
        Me.crdG_GRADIME.Name = "crdG_GRADIME"
        Me.crdG_GRADIME.OptionsColumn.AllowEdit = False
        Me.crdG_GRADIME.OptionsColumn.AllowFocus = False
        Me.crdG_GRADIME.Visible = True
        Me.crdG_GRADIME.VisibleIndex = 2
        '
        'crdP_TEL
        '
        Me.crdP_TEL.FieldName = "P_TEL"
        Me.crdP_TEL.Name = "crdP_TEL"
        Me.crdP_TEL.OptionsColumn.AllowEdit = False
        Me.crdP_TEL.OptionsColumn.AllowFocus = False
        Me.crdP_TEL.Visible = True
        Me.crdP_TEL.VisibleIndex = 3
        '
        'crdP_FAX
        '
        Me.crdP_FAX.FieldName = "P_FAX"
        Me.crdP_FAX.Name = "crdP_FAX"
        Me.crdP_FAX.OptionsColumn.AllowEdit = False
        Me.crdP_FAX.OptionsColumn.AllowFocus = False
        Me.crdP_FAX.Visible = True
        Me.crdP_FAX.VisibleIndex = 4
        '
        'crdP_MOB
        '
        Me.crdP_MOB.FieldName = "P_MOB"
        Me.crdP_MOB.Name = "crdP_MOB"
        Me.crdP_MOB.OptionsColumn.AllowEdit = False
        Me.crdP_MOB.OptionsColumn.AllowFocus = False
        Me.crdP_MOB.Visible = True
        Me.crdP_MOB.VisibleIndex = 5
        '
        'crdP_TIP
        '
        Me.crdP_TIP.FieldName = "P_TIP"
        Me.crdP_TIP.Name = "crdP_TIP"
        Me.crdP_TIP.OptionsColumn.AllowEdit = False
        Me.crdP_TIP.OptionsColumn.AllowFocus = False
        '
        'crdP_TIPNAZIV
        '
        Me.crdP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.crdP_TIPNAZIV.Name = "crdP_TIPNAZIV"
        Me.crdP_TIPNAZIV.Visible = True
        Me.crdP_TIPNAZIV.VisibleIndex = 6
        '
        'crdP_TIPPARTNERA
        '
        Me.crdP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.Name = "crdP_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.crdP_TIPPARTNERA.Visible = True
        Me.crdP_TIPPARTNERA.VisibleIndex = 7
        '
        'crdDrzavaPartnera
        '
        Me.crdDrzavaPartnera.FieldName = "DrzavaPartnera"
        Me.crdDrzavaPartnera.Name = "crdDrzavaPartnera"
        Me.crdDrzavaPartnera.OptionsColumn.AllowEdit = False
        Me.crdDrzavaPartnera.OptionsColumn.AllowFocus = False
        Me.crdDrzavaPartnera.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKIF
        '
        Me.crdP_PDVKNJIGAKIF.FieldName = "P_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.Name = "crdP_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKUF
        '
        Me.crdP_PDVKNJIGAKUF.FieldName = "P_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.Name = "crdP_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_USISTEMUPDV
        '
        Me.crdP_USISTEMUPDV.FieldName = "P_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.Name = "crdP_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowEdit = False
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowFocus = False
        Me.crdP_USISTEMUPDV.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_UPOZORENJE
        '
        Me.crdP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.crdP_UPOZORENJE.Name = "crdP_UPOZORENJE"
        Me.crdP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.crdP_UPOZORENJE.OptionsColumn.AllowFocus = False
        Me.crdP_UPOZORENJE.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ULICA
        '
        Me.crdP_ULICA.FieldName = "P_ULICA"
        Me.crdP_ULICA.Name = "crdP_ULICA"
        Me.crdP_ULICA.OptionsColumn.AllowEdit = False
        Me.crdP_ULICA.OptionsColumn.AllowFocus = False
        Me.crdP_ULICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ZIP
        '
        Me.crdP_ZIP.FieldName = "P_ZIP"
        Me.crdP_ZIP.Name = "crdP_ZIP"
        Me.crdP_ZIP.OptionsColumn.AllowEdit = False
        Me.crdP_ZIP.OptionsColumn.AllowFocus = False
        Me.crdP_ZIP.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PIB_LK
        '
        Me.crdP_PIB_LK.FieldName = "P_PIB_LK"
        Me.crdP_PIB_LK.Name = "crdP_PIB_LK"
        Me.crdP_PIB_LK.OptionsColumn.AllowEdit = False
        Me.crdP_PIB_LK.OptionsColumn.AllowFocus = False
        Me.crdP_PIB_LK.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_JIB
        '
        Me.crdP_JIB.FieldName = "P_JIB"
        Me.crdP_JIB.Name = "crdP_JIB"
        Me.crdP_JIB.OptionsColumn.AllowEdit = False
        Me.crdP_JIB.OptionsColumn.AllowFocus = False
        Me.crdP_JIB.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ISZABRANJENEFAKTURE
        '
        Me.crdP_ISZABRANJENEFAKTURE.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.Name = "crdP_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowEdit = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowFocus = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.ShowInCustomizationForm = False
        '
        'TogleGrid
        '
        Me.TogleGrid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TogleGrid.Location = New System.Drawing.Point(948, 18)
        Me.TogleGrid.Name = "TogleGrid"
        Me.TogleGrid.Properties.OffText = "Tabelarni prikaz"
        Me.TogleGrid.Properties.OnText = "Prikaži mapu"
        Me.TogleGrid.Size = New System.Drawing.Size(218, 18)
        Me.TogleGrid.TabIndex = 5
        '
        'panelGrid
        '
        Me.panelGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelGrid.Controls.Add(Me.GCPartneri)
        Me.panelGrid.Location = New System.Drawing.Point(12, 78)
        Me.panelGrid.Name = "panelGrid"
        Me.panelGrid.Size = New System.Drawing.Size(1182, 620)
        Me.panelGrid.TabIndex = 4
        Me.panelGrid.Visible = False
        '
        'CRMMapa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 710)
        Me.Controls.Add(Me.panelGrid)
        Me.Controls.Add(Me.TogleGrid)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.TogglePartneri)
        Me.Controls.Add(Me.GCKomercijalisti)
        Me.Controls.Add(Me.Mapa)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1010, 600)
        Me.Name = "CRMMapa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mapa"
        CType(Me.Mapa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKomercijalisti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCKomercijalisti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCKomercijalisti.ResumeLayout(False)
        Me.GCKomercijalisti.PerformLayout()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TogglePartneri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TogleGrid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelGrid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Mapa As DevExpress.XtraMap.MapControl
    Friend WithEvents btnOsvjeziKomercijalistu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolTip As DevExpress.Utils.ToolTipController
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents LookUpKomercijalisti As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GCKomercijalisti As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TogglePartneri As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnKretanjeKoemrc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCPartneri As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPartneri As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CardView As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents crdP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_FAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_MOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdDrzavaPartnera As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PDVKNJIGAKIF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PDVKNJIGAKUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_USISTEMUPDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_UPOZORENJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ULICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ZIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_PIB_LK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_JIB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents crdP_ISZABRANJENEFAKTURE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TogleGrid As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents colCRM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_VR_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartnerNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVrstaCRM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_OTACID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_ODGOVOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_VRIJEMEOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_VRIJEMEDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTrajanjePosjete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_LATITUDE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_LONGITUDE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRM_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_LATITUDE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_LONGITUDE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUdaljenost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents panelGrid As DevExpress.XtraEditors.PanelControl
    Friend WithEvents colCRM_ANDROID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageTilesLayer2 As DevExpress.XtraMap.ImageTilesLayer
    Friend WithEvents BingMapDataProvider2 As DevExpress.XtraMap.BingMapDataProvider
End Class
