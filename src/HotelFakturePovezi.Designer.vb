<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotelFakturePovezi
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
        Me.GCDnevnik = New DevExpress.XtraGrid.GridControl()
        Me.GVDnevnik = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_POSS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_OdDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DoDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Osoba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_BrojSobe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_SOBATIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_SOB_KAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Firma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Agencija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Event = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Napomena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_STATUSTAVKE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSS_DJETE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStvarniStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZFID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSS_FAKTURA_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCFakture = New DevExpress.XtraGrid.GridControl()
        Me.GVFakture = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALACOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VALUTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_BF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_RF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_KASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PodVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCH_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_REAL_UGOVORID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SMJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_STOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_IZNOSSABODOVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SIFRAOSIGURANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_MJESEC_PUMPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_GODINA_PISTOLJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_BESPLATNA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_FAKIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_FAKPOPUST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUPLATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPDVKM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPovezi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCDnevnik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVDnevnik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCFakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVFakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCDnevnik
        '
        Me.GCDnevnik.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCDnevnik.Location = New System.Drawing.Point(12, 12)
        Me.GCDnevnik.MainView = Me.GVDnevnik
        Me.GCDnevnik.Name = "GCDnevnik"
        Me.GCDnevnik.Size = New System.Drawing.Size(860, 297)
        Me.GCDnevnik.TabIndex = 23
        Me.GCDnevnik.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVDnevnik})
        '
        'GVDnevnik
        '
        Me.GVDnevnik.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_POSS_ID, Me.col_OdDatum, Me.col_DoDatum, Me.col_Osoba, Me.col_BrojSobe, Me.col_POSS_SOBATIP, Me.col_POSS_SOB_KAT, Me.col_Firma, Me.col_Agencija, Me.col_Event, Me.col_Napomena, Me.col_POSS_STATUSTAVKE, Me.colPOSS_DJETE, Me.colStvarniStatus, Me.colGrupa, Me.colZFID, Me.colPOSS_FAKTURA_ID})
        Me.GVDnevnik.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVDnevnik.GridControl = Me.GCDnevnik
        Me.GVDnevnik.Name = "GVDnevnik"
        Me.GVDnevnik.OptionsBehavior.ReadOnly = True
        Me.GVDnevnik.OptionsCustomization.AllowGroup = False
        Me.GVDnevnik.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVDnevnik.OptionsFilter.AllowFilterEditor = False
        Me.GVDnevnik.OptionsLayout.StoreAllOptions = True
        Me.GVDnevnik.OptionsLayout.StoreAppearance = True
        Me.GVDnevnik.OptionsView.ShowAutoFilterRow = True
        Me.GVDnevnik.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVDnevnik.OptionsView.ShowFooter = True
        Me.GVDnevnik.OptionsView.ShowGroupPanel = False
        Me.GVDnevnik.OptionsView.ShowIndicator = False
        '
        'col_POSS_ID
        '
        Me.col_POSS_ID.AppearanceCell.Options.UseTextOptions = True
        Me.col_POSS_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.col_POSS_ID.Caption = "id"
        Me.col_POSS_ID.FieldName = "POSS_ID"
        Me.col_POSS_ID.Name = "col_POSS_ID"
        Me.col_POSS_ID.OptionsColumn.AllowEdit = False
        Me.col_POSS_ID.OptionsColumn.AllowFocus = False
        Me.col_POSS_ID.OptionsColumn.FixedWidth = True
        Me.col_POSS_ID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "POSS_ID", "{0:n0}")})
        Me.col_POSS_ID.Visible = True
        Me.col_POSS_ID.VisibleIndex = 0
        Me.col_POSS_ID.Width = 81
        '
        'col_OdDatum
        '
        Me.col_OdDatum.Caption = "oddatum"
        Me.col_OdDatum.FieldName = "OdDatum"
        Me.col_OdDatum.Name = "col_OdDatum"
        Me.col_OdDatum.OptionsColumn.AllowEdit = False
        Me.col_OdDatum.OptionsColumn.AllowFocus = False
        Me.col_OdDatum.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_OdDatum.Visible = True
        Me.col_OdDatum.VisibleIndex = 1
        Me.col_OdDatum.Width = 94
        '
        'col_DoDatum
        '
        Me.col_DoDatum.Caption = "dodatum"
        Me.col_DoDatum.FieldName = "DoDatum"
        Me.col_DoDatum.Name = "col_DoDatum"
        Me.col_DoDatum.OptionsColumn.AllowEdit = False
        Me.col_DoDatum.OptionsColumn.AllowFocus = False
        Me.col_DoDatum.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_DoDatum.Visible = True
        Me.col_DoDatum.VisibleIndex = 2
        Me.col_DoDatum.Width = 53
        '
        'col_Osoba
        '
        Me.col_Osoba.Caption = "osoba"
        Me.col_Osoba.FieldName = "Osoba"
        Me.col_Osoba.Name = "col_Osoba"
        Me.col_Osoba.OptionsColumn.AllowEdit = False
        Me.col_Osoba.OptionsColumn.AllowFocus = False
        Me.col_Osoba.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Osoba.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_Osoba.Visible = True
        Me.col_Osoba.VisibleIndex = 3
        Me.col_Osoba.Width = 53
        '
        'col_BrojSobe
        '
        Me.col_BrojSobe.Caption = "broj sobe"
        Me.col_BrojSobe.FieldName = "BrojSobe"
        Me.col_BrojSobe.Name = "col_BrojSobe"
        Me.col_BrojSobe.OptionsColumn.AllowEdit = False
        Me.col_BrojSobe.OptionsColumn.AllowFocus = False
        Me.col_BrojSobe.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_BrojSobe.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_BrojSobe.Visible = True
        Me.col_BrojSobe.VisibleIndex = 4
        Me.col_BrojSobe.Width = 53
        '
        'col_POSS_SOBATIP
        '
        Me.col_POSS_SOBATIP.Caption = "Tip"
        Me.col_POSS_SOBATIP.FieldName = "POSS_SOB_TIP"
        Me.col_POSS_SOBATIP.Name = "col_POSS_SOBATIP"
        Me.col_POSS_SOBATIP.OptionsColumn.AllowEdit = False
        Me.col_POSS_SOBATIP.OptionsColumn.AllowFocus = False
        Me.col_POSS_SOBATIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSS_SOBATIP.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_POSS_SOBATIP.Visible = True
        Me.col_POSS_SOBATIP.VisibleIndex = 5
        Me.col_POSS_SOBATIP.Width = 53
        '
        'col_POSS_SOB_KAT
        '
        Me.col_POSS_SOB_KAT.Caption = "kat"
        Me.col_POSS_SOB_KAT.FieldName = "POSS_SOB_KAT"
        Me.col_POSS_SOB_KAT.Name = "col_POSS_SOB_KAT"
        Me.col_POSS_SOB_KAT.OptionsColumn.AllowEdit = False
        Me.col_POSS_SOB_KAT.OptionsColumn.AllowFocus = False
        Me.col_POSS_SOB_KAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSS_SOB_KAT.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_POSS_SOB_KAT.Visible = True
        Me.col_POSS_SOB_KAT.VisibleIndex = 6
        Me.col_POSS_SOB_KAT.Width = 53
        '
        'col_Firma
        '
        Me.col_Firma.Caption = "firma"
        Me.col_Firma.FieldName = "Firma"
        Me.col_Firma.Name = "col_Firma"
        Me.col_Firma.OptionsColumn.AllowEdit = False
        Me.col_Firma.OptionsColumn.AllowFocus = False
        Me.col_Firma.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Firma.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_Firma.Visible = True
        Me.col_Firma.VisibleIndex = 7
        Me.col_Firma.Width = 53
        '
        'col_Agencija
        '
        Me.col_Agencija.Caption = "agencija"
        Me.col_Agencija.FieldName = "Agencija"
        Me.col_Agencija.Name = "col_Agencija"
        Me.col_Agencija.OptionsColumn.AllowEdit = False
        Me.col_Agencija.OptionsColumn.AllowFocus = False
        Me.col_Agencija.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Agencija.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_Agencija.Visible = True
        Me.col_Agencija.VisibleIndex = 8
        Me.col_Agencija.Width = 53
        '
        'col_Event
        '
        Me.col_Event.Caption = "event"
        Me.col_Event.FieldName = "Event"
        Me.col_Event.Name = "col_Event"
        Me.col_Event.OptionsColumn.AllowEdit = False
        Me.col_Event.OptionsColumn.AllowFocus = False
        Me.col_Event.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Event.Visible = True
        Me.col_Event.VisibleIndex = 9
        '
        'col_Napomena
        '
        Me.col_Napomena.Caption = "napomena"
        Me.col_Napomena.FieldName = "Napomena"
        Me.col_Napomena.Name = "col_Napomena"
        Me.col_Napomena.OptionsColumn.AllowEdit = False
        Me.col_Napomena.OptionsColumn.AllowFocus = False
        Me.col_Napomena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Napomena.Visible = True
        Me.col_Napomena.VisibleIndex = 10
        Me.col_Napomena.Width = 69
        '
        'col_POSS_STATUSTAVKE
        '
        Me.col_POSS_STATUSTAVKE.AppearanceCell.Options.UseTextOptions = True
        Me.col_POSS_STATUSTAVKE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.col_POSS_STATUSTAVKE.Caption = "Status"
        Me.col_POSS_STATUSTAVKE.FieldName = "StatusStavke"
        Me.col_POSS_STATUSTAVKE.Name = "col_POSS_STATUSTAVKE"
        Me.col_POSS_STATUSTAVKE.OptionsColumn.AllowEdit = False
        Me.col_POSS_STATUSTAVKE.OptionsColumn.AllowFocus = False
        Me.col_POSS_STATUSTAVKE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_POSS_STATUSTAVKE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_POSS_STATUSTAVKE.Visible = True
        Me.col_POSS_STATUSTAVKE.VisibleIndex = 11
        '
        'colPOSS_DJETE
        '
        Me.colPOSS_DJETE.Caption = "dijete"
        Me.colPOSS_DJETE.FieldName = "POSS_DJETE"
        Me.colPOSS_DJETE.Name = "colPOSS_DJETE"
        Me.colPOSS_DJETE.OptionsColumn.AllowEdit = False
        Me.colPOSS_DJETE.OptionsColumn.AllowFocus = False
        Me.colPOSS_DJETE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPOSS_DJETE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "POSS_DJETE", "{0:n0}")})
        Me.colPOSS_DJETE.Visible = True
        Me.colPOSS_DJETE.VisibleIndex = 12
        '
        'colStvarniStatus
        '
        Me.colStvarniStatus.Caption = "stvarni status"
        Me.colStvarniStatus.FieldName = "StvarniStatus"
        Me.colStvarniStatus.Name = "colStvarniStatus"
        Me.colStvarniStatus.OptionsColumn.AllowEdit = False
        Me.colStvarniStatus.OptionsColumn.AllowFocus = False
        Me.colStvarniStatus.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colGrupa
        '
        Me.colGrupa.Caption = "grupa naziv"
        Me.colGrupa.FieldName = "GRUPAN"
        Me.colGrupa.Name = "colGrupa"
        Me.colGrupa.OptionsColumn.AllowEdit = False
        Me.colGrupa.OptionsColumn.AllowFocus = False
        '
        'colZFID
        '
        Me.colZFID.Caption = "ZFID"
        Me.colZFID.FieldName = "ZFID"
        Me.colZFID.Name = "colZFID"
        Me.colZFID.OptionsColumn.AllowEdit = False
        Me.colZFID.OptionsColumn.AllowFocus = False
        Me.colZFID.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colPOSS_FAKTURA_ID
        '
        Me.colPOSS_FAKTURA_ID.Caption = "POSS_FAKTURA_ID"
        Me.colPOSS_FAKTURA_ID.FieldName = "POSS_FAKTURA_ID"
        Me.colPOSS_FAKTURA_ID.Name = "colPOSS_FAKTURA_ID"
        Me.colPOSS_FAKTURA_ID.OptionsColumn.AllowEdit = False
        Me.colPOSS_FAKTURA_ID.OptionsColumn.AllowFocus = False
        '
        'GCFakture
        '
        Me.GCFakture.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCFakture.Location = New System.Drawing.Point(12, 320)
        Me.GCFakture.MainView = Me.GVFakture
        Me.GCFakture.Name = "GCFakture"
        Me.GCFakture.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCFakture.Size = New System.Drawing.Size(860, 271)
        Me.GCFakture.TabIndex = 24
        Me.GCFakture.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVFakture})
        '
        'GVFakture
        '
        Me.GVFakture.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.col_DOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_DPO, Me.colRMZ_PRIMALAC, Me.colRMZ_PRIMALACOPIS, Me.colRMZ_VALUTA, Me.colRMZ_DOKPRATECI, Me.colRMZ_BF, Me.colRMZ_RF, Me.colRMZ_POS_KASA, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_KNJIZENO, Me.colRMZ_DDC, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colSCH_ID, Me.colRMZ_OTAC_ID, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_POS_SMJENA, Me.colRMZ_POS_STATUS, Me.colRMZ_POS_STOL, Me.colRMZ_POS_IZNOSSABODOVA, Me.colRMZ_POS_SIFRAOSIGURANJA, Me.colRMZ_MJESEC_PUMPA, Me.colRMZ_GODINA_PISTOLJ, Me.colP_TIPPARTNERA, Me.colRMZ_ISPORUKA_NACIN, Me.colRMZ_ISPORUKA_STATUS, Me.colRMZ_ISPORUKA_BROJ, Me.colRMZ_ISPORUKA_BESPLATNA, Me.colISPORUKA_STATUS, Me.colISPORUKA_NACIN, Me.colVPV, Me.colMPV, Me.colRMZ_DATUM_VRIJEME, Me.colRMZ_FAKIZNOS, Me.colRMZ_VOZAC, Me.colRMZ_FAKPOPUST, Me.colUPLATA, Me.colRMZ_NAPOMENA, Me.colPDVKM})
        Me.GVFakture.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVFakture.GridControl = Me.GCFakture
        Me.GVFakture.Name = "GVFakture"
        Me.GVFakture.OptionsBehavior.Editable = False
        Me.GVFakture.OptionsBehavior.ReadOnly = True
        Me.GVFakture.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVFakture.OptionsLayout.StoreAllOptions = True
        Me.GVFakture.OptionsLayout.StoreAppearance = True
        Me.GVFakture.OptionsNavigation.UseTabKey = False
        Me.GVFakture.OptionsView.ShowAutoFilterRow = True
        Me.GVFakture.OptionsView.ShowFooter = True
        Me.GVFakture.OptionsView.ShowGroupPanel = False
        Me.GVFakture.OptionsView.ShowIndicator = False
        Me.GVFakture.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        '
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "doc flag"
        Me.col_DOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.Name = "col_DOCFLAG"
        Me.col_DOCFLAG.OptionsColumn.AllowEdit = False
        Me.col_DOCFLAG.OptionsColumn.AllowFocus = False
        Me.col_DOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMove = False
        Me.col_DOCFLAG.OptionsColumn.AllowSize = False
        Me.col_DOCFLAG.OptionsColumn.FixedWidth = True
        Me.col_DOCFLAG.OptionsColumn.ShowCaption = False
        Me.col_DOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.col_DOCFLAG.OptionsFilter.AllowAutoFilter = False
        Me.col_DOCFLAG.OptionsFilter.AllowFilter = False
        Me.col_DOCFLAG.Width = 39
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.Caption = "sklad"
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_SKLADISTE.Width = 86
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.Caption = "DOK"
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 0
        Me.colRMZ_DOK.Width = 100
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.Caption = "DATDOK"
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 1
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.Caption = "KUPACID"
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 2
        Me.colRMZ_PARTNER.Width = 103
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.Caption = "KUPAC"
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 3
        Me.colPARTNERNAZIV.Width = 162
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.Caption = "OBRJEDID"
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 4
        Me.colRMZ_OBRJED.Width = 64
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.Caption = "OBRJED"
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_DPO
        '
        Me.colRMZ_DPO.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DPO.Caption = "DPO"
        Me.colRMZ_DPO.DisplayFormat.FormatString = "d"
        Me.colRMZ_DPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DPO.FieldName = "RMZ_DPO"
        Me.colRMZ_DPO.Name = "colRMZ_DPO"
        Me.colRMZ_DPO.OptionsColumn.AllowEdit = False
        Me.colRMZ_DPO.OptionsColumn.AllowFocus = False
        Me.colRMZ_DPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DPO.Visible = True
        Me.colRMZ_DPO.VisibleIndex = 6
        Me.colRMZ_DPO.Width = 68
        '
        'colRMZ_PRIMALAC
        '
        Me.colRMZ_PRIMALAC.Caption = "PRIMALACID"
        Me.colRMZ_PRIMALAC.FieldName = "RMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.Name = "colRMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_PRIMALACOPIS
        '
        Me.colRMZ_PRIMALACOPIS.Caption = "PRIMALAC"
        Me.colRMZ_PRIMALACOPIS.FieldName = "PRIMALACNAZIV"
        Me.colRMZ_PRIMALACOPIS.Name = "colRMZ_PRIMALACOPIS"
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALACOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_VALUTA
        '
        Me.colRMZ_VALUTA.Caption = "VALUTA"
        Me.colRMZ_VALUTA.FieldName = "RMZ_VALUTA"
        Me.colRMZ_VALUTA.Name = "colRMZ_VALUTA"
        Me.colRMZ_VALUTA.OptionsColumn.AllowEdit = False
        Me.colRMZ_VALUTA.OptionsColumn.AllowFocus = False
        Me.colRMZ_VALUTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.Caption = "OTPREMNICE"
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_BF
        '
        Me.colRMZ_BF.Caption = "BF"
        Me.colRMZ_BF.FieldName = "RMZ_BF"
        Me.colRMZ_BF.Name = "colRMZ_BF"
        Me.colRMZ_BF.OptionsColumn.AllowEdit = False
        Me.colRMZ_BF.OptionsColumn.AllowFocus = False
        Me.colRMZ_BF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_BF.Visible = True
        Me.colRMZ_BF.VisibleIndex = 5
        Me.colRMZ_BF.Width = 56
        '
        'colRMZ_RF
        '
        Me.colRMZ_RF.Caption = "RF"
        Me.colRMZ_RF.FieldName = "RMZ_RF"
        Me.colRMZ_RF.Name = "colRMZ_RF"
        Me.colRMZ_RF.OptionsColumn.AllowEdit = False
        Me.colRMZ_RF.OptionsColumn.AllowFocus = False
        Me.colRMZ_RF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_KASA
        '
        Me.colRMZ_POS_KASA.Caption = "KASA"
        Me.colRMZ_POS_KASA.FieldName = "RMZ_POS_KASA"
        Me.colRMZ_POS_KASA.Name = "colRMZ_POS_KASA"
        Me.colRMZ_POS_KASA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_KASA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_KASA.OptionsColumn.FixedWidth = True
        Me.colRMZ_POS_KASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "VD"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_VD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_PodVD
        '
        Me.colRMZ_PodVD.Caption = "PODVD"
        Me.colRMZ_PodVD.FieldName = "RMZ_PodVD"
        Me.colRMZ_PodVD.Name = "colRMZ_PodVD"
        Me.colRMZ_PodVD.OptionsColumn.AllowEdit = False
        Me.colRMZ_PodVD.OptionsColumn.AllowFocus = False
        Me.colRMZ_PodVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PodVD.Visible = True
        Me.colRMZ_PodVD.VisibleIndex = 7
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.Caption = "knjizeno"
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.Caption = "RMZ_DDC"
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.Caption = "vn"
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.Caption = "nalog"
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.Caption = "DATNALOG"
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colSCH_ID
        '
        Me.colSCH_ID.Caption = "SCH_ID"
        Me.colSCH_ID.FieldName = "SCH_ID"
        Me.colSCH_ID.Name = "colSCH_ID"
        Me.colSCH_ID.OptionsColumn.AllowEdit = False
        Me.colSCH_ID.OptionsColumn.AllowFocus = False
        Me.colSCH_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_OTAC_ID
        '
        Me.colRMZ_OTAC_ID.Caption = "OTAC_ID"
        Me.colRMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.Name = "colRMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_REAL_UGOVORID
        '
        Me.colRMZ_REAL_UGOVORID.FieldName = "RMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.Name = "colRMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowEdit = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowFocus = False
        '
        'colRMZ_POS_SMJENA
        '
        Me.colRMZ_POS_SMJENA.FieldName = "RMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.Name = "colRMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SMJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_STATUS
        '
        Me.colRMZ_POS_STATUS.FieldName = "RMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.Name = "colRMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_STOL
        '
        Me.colRMZ_POS_STOL.FieldName = "RMZ_POS_STOL"
        Me.colRMZ_POS_STOL.Name = "colRMZ_POS_STOL"
        Me.colRMZ_POS_STOL.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STOL.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_STOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_IZNOSSABODOVA
        '
        Me.colRMZ_POS_IZNOSSABODOVA.FieldName = "RMZ_POS_IZNOSSABODOVA"
        Me.colRMZ_POS_IZNOSSABODOVA.Name = "colRMZ_POS_IZNOSSABODOVA"
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_SIFRAOSIGURANJA
        '
        Me.colRMZ_POS_SIFRAOSIGURANJA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.Name = "colRMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowFocus = False
        '
        'colRMZ_MJESEC_PUMPA
        '
        Me.colRMZ_MJESEC_PUMPA.FieldName = "RMZ_MJESEC_PUMPA"
        Me.colRMZ_MJESEC_PUMPA.Name = "colRMZ_MJESEC_PUMPA"
        Me.colRMZ_MJESEC_PUMPA.OptionsColumn.AllowEdit = False
        Me.colRMZ_MJESEC_PUMPA.OptionsColumn.AllowFocus = False
        '
        'colRMZ_GODINA_PISTOLJ
        '
        Me.colRMZ_GODINA_PISTOLJ.FieldName = "RMZ_GODINA_PISTOLJ"
        Me.colRMZ_GODINA_PISTOLJ.Name = "colRMZ_GODINA_PISTOLJ"
        Me.colRMZ_GODINA_PISTOLJ.OptionsColumn.AllowEdit = False
        Me.colRMZ_GODINA_PISTOLJ.OptionsColumn.AllowFocus = False
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.Caption = "tippartnera"
        Me.colP_TIPPARTNERA.FieldName = "TipPartnera"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        '
        'colRMZ_ISPORUKA_NACIN
        '
        Me.colRMZ_ISPORUKA_NACIN.FieldName = "RMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.Name = "colRMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_ISPORUKA_STATUS
        '
        Me.colRMZ_ISPORUKA_STATUS.FieldName = "RMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.Name = "colRMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_ISPORUKA_BROJ
        '
        Me.colRMZ_ISPORUKA_BROJ.FieldName = "RMZ_ISPORUKA_BROJ"
        Me.colRMZ_ISPORUKA_BROJ.Name = "colRMZ_ISPORUKA_BROJ"
        Me.colRMZ_ISPORUKA_BROJ.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_BROJ.OptionsColumn.AllowFocus = False
        '
        'colRMZ_ISPORUKA_BESPLATNA
        '
        Me.colRMZ_ISPORUKA_BESPLATNA.FieldName = "RMZ_ISPORUKA_BESPLATNA"
        Me.colRMZ_ISPORUKA_BESPLATNA.Name = "colRMZ_ISPORUKA_BESPLATNA"
        Me.colRMZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowFocus = False
        '
        'colISPORUKA_STATUS
        '
        Me.colISPORUKA_STATUS.FieldName = "ISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.Name = "colISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colISPORUKA_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colISPORUKA_NACIN
        '
        Me.colISPORUKA_NACIN.FieldName = "ISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.Name = "colISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        Me.colISPORUKA_NACIN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colVPV
        '
        Me.colVPV.AppearanceCell.Options.UseTextOptions = True
        Me.colVPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPV.DisplayFormat.FormatString = "n2"
        Me.colVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPV.FieldName = "VPV"
        Me.colVPV.Name = "colVPV"
        Me.colVPV.OptionsColumn.AllowEdit = False
        Me.colVPV.OptionsColumn.AllowFocus = False
        Me.colVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPV", "{0:n2}")})
        '
        'colMPV
        '
        Me.colMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.DisplayFormat.FormatString = "n2"
        Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        Me.colMPV.OptionsColumn.AllowEdit = False
        Me.colMPV.OptionsColumn.AllowFocus = False
        Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MPV", "{0:n2}")})
        Me.colMPV.Visible = True
        Me.colMPV.VisibleIndex = 8
        '
        'colRMZ_DATUM_VRIJEME
        '
        Me.colRMZ_DATUM_VRIJEME.DisplayFormat.FormatString = "t"
        Me.colRMZ_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATUM_VRIJEME.FieldName = "RMZ_DATUM_VRIJEME"
        Me.colRMZ_DATUM_VRIJEME.Name = "colRMZ_DATUM_VRIJEME"
        Me.colRMZ_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATUM_VRIJEME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'colRMZ_FAKIZNOS
        '
        Me.colRMZ_FAKIZNOS.Caption = "Stari ID Zaglavlja"
        Me.colRMZ_FAKIZNOS.FieldName = "RMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.Name = "colRMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowFocus = False
        Me.colRMZ_FAKIZNOS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_FAKIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_VOZAC
        '
        Me.colRMZ_VOZAC.FieldName = "RMZ_VOZAC"
        Me.colRMZ_VOZAC.Name = "colRMZ_VOZAC"
        Me.colRMZ_VOZAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_VOZAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_VOZAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_FAKPOPUST
        '
        Me.colRMZ_FAKPOPUST.Caption = "PossID"
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatString = "n0"
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_FAKPOPUST.FieldName = "RMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.Name = "colRMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowFocus = False
        Me.colRMZ_FAKPOPUST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUPLATA
        '
        Me.colUPLATA.AppearanceCell.Options.UseTextOptions = True
        Me.colUPLATA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUPLATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colUPLATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUPLATA.Caption = "uplata"
        Me.colUPLATA.DisplayFormat.FormatString = "n2"
        Me.colUPLATA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUPLATA.FieldName = "UPLATA"
        Me.colUPLATA.Name = "colUPLATA"
        Me.colUPLATA.OptionsColumn.AllowEdit = False
        Me.colUPLATA.OptionsColumn.AllowFocus = False
        Me.colUPLATA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUPLATA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UPLATA", "{0:n2}")})
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.Caption = "napomena"
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_NAPOMENA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colPDVKM
        '
        Me.colPDVKM.AppearanceCell.Options.UseTextOptions = True
        Me.colPDVKM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDVKM.AppearanceHeader.Options.UseTextOptions = True
        Me.colPDVKM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDVKM.Caption = "PDV"
        Me.colPDVKM.DisplayFormat.FormatString = "n2"
        Me.colPDVKM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPDVKM.FieldName = "PDVKM"
        Me.colPDVKM.Name = "colPDVKM"
        Me.colPDVKM.OptionsColumn.AllowEdit = False
        Me.colPDVKM.OptionsColumn.AllowFocus = False
        Me.colPDVKM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPDVKM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PDVKM", "{0:0.##}")})
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 597)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 27
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPovezi
        '
        Me.btnPovezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPovezi.Appearance.Options.UseTextOptions = True
        Me.btnPovezi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPovezi.Location = New System.Drawing.Point(776, 597)
        Me.btnPovezi.Name = "btnPovezi"
        Me.btnPovezi.Size = New System.Drawing.Size(96, 32)
        Me.btnPovezi.TabIndex = 26
        Me.btnPovezi.Text = "btnPovezi"
        '
        'HotelFakturePovezi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(884, 641)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPovezi)
        Me.Controls.Add(Me.GCFakture)
        Me.Controls.Add(Me.GCDnevnik)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HotelFakturePovezi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HotelFakturePovezi"
        CType(Me.GCDnevnik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVDnevnik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCFakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVFakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCDnevnik As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVDnevnik As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_POSS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_OdDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DoDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Osoba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_BrojSobe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_SOBATIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_SOB_KAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Firma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Agencija As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Event As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Napomena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_STATUSTAVKE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSS_DJETE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStvarniStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZFID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSS_FAKTURA_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCFakture As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVFakture As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DOCFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJEDNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PRIMALAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PRIMALACOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VALUTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_BF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_RF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_KASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PodVD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCH_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_REAL_UGOVORID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_SMJENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_STOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_IZNOSSABODOVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_SIFRAOSIGURANJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_MJESEC_PUMPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_GODINA_PISTOLJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_BESPLATNA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISPORUKA_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_FAKIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VOZAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_FAKPOPUST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPLATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPDVKM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPovezi As DevExpress.XtraEditors.SimpleButton
End Class
