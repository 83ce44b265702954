Partial Class FaktureSchedule

    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureSchedule))
        Me.cm_eMailKartica.Size = New System.Drawing.Size(167, 22)
        Me.cm_eMailKartica.Text = "cm_eMailKartica"
        Me.cm_eMailKartica2.Image = CType(resources.GetObject("cm_eMailKartica2.Image"), System.Drawing.Image)
        Me.cm_eMailKartica2.Name = "cm_eMailKartica2"
        Me.cm_eMailKartica2.Size = New System.Drawing.Size(167, 22)
        Me.cm_eMailKartica2.Text = "cm_eMailKartica2"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_SKLADISTE, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_DPO, Me.colRMZ_PRIMALAC, Me.colRMZ_PRIMALACOPIS, Me.colRMZ_VALUTA, Me.colRMZ_DOKPRATECI, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_POS_SIFRAOSIGURANJA, Me.colP_TIPPARTNERA, Me.colRMZ_ISPORUKA_NACIN, Me.colRMZ_ISPORUKA_STATUS, Me.colRMZ_ISPORUKA_BROJ, Me.colRMZ_ISPORUKA_BESPLATNA, Me.colISPORUKA_STATUS, Me.colISPORUKA_NACIN, Me.colVPV, Me.colMPV, Me.colRMZ_VOZAC, Me.colRMZ_AKTIVNO, Me.colRMZ_OPIS, Me.colRMZ_VRIJEME, Me.colRMZ_POCETNI_DATUM, Me.colSALDO, Me.colKOEF, Me.colDOSPJELO, Me.colKOEF_DOSPJELO, Me.colRMZ_NAPOMENA})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPV", Me.colVPV, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MPV", Me.colMPV, "{0:n2}")})
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowFooter = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.OptionsView.ShowIndicator = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_ID", "{0}", 0)})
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
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.Caption = "KUPACID"
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_PARTNER.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 0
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
        Me.colPARTNERNAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 1
        Me.colPARTNERNAZIV.Width = 89
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.Caption = "OBRJEDID"
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_OBRJED.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 2
        Me.colRMZ_OBRJED.Width = 41
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.Caption = "OBRJED"
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colRMZ_DPO
        '
        Me.colRMZ_DPO.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DPO.Caption = "DPO"
        Me.colRMZ_DPO.DisplayFormat.FormatString = "d"
        Me.colRMZ_DPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DPO.FieldName = "RMZ_DPODANI"
        Me.colRMZ_DPO.Name = "colRMZ_DPO"
        Me.colRMZ_DPO.OptionsColumn.AllowEdit = False
        Me.colRMZ_DPO.OptionsColumn.AllowFocus = False
        Me.colRMZ_DPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DPO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DPO.Visible = True
        Me.colRMZ_DPO.VisibleIndex = 3
        Me.colRMZ_DPO.Width = 45
        '
        'colRMZ_PRIMALAC
        '
        Me.colRMZ_PRIMALAC.Caption = "PRIMALACID"
        Me.colRMZ_PRIMALAC.FieldName = "RMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.Name = "colRMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_PRIMALAC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        Me.colRMZ_VALUTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_VALUTA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "VD"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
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
        Me.colRMZ_PodVD.VisibleIndex = 4
        Me.colRMZ_PodVD.Width = 49
        '
        'colRMZ_REAL_UGOVORID
        '
        Me.colRMZ_REAL_UGOVORID.FieldName = "RMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.Name = "colRMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowEdit = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowFocus = False
        Me.colRMZ_REAL_UGOVORID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_SIFRAOSIGURANJA
        '
        Me.colRMZ_POS_SIFRAOSIGURANJA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.Name = "colRMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_POS_SIFRAOSIGURANJA.Visible = True
        Me.colRMZ_POS_SIFRAOSIGURANJA.VisibleIndex = 5
        Me.colRMZ_POS_SIFRAOSIGURANJA.Width = 49
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.Caption = "tippartnera"
        Me.colP_TIPPARTNERA.FieldName = "TipPartnera"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TIPPARTNERA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        '
        'colISPORUKA_NACIN
        '
        Me.colISPORUKA_NACIN.FieldName = "ISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.Name = "colISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        '
        'colVPV
        '
        Me.colVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVPV.DisplayFormat.FormatString = "n2"
        Me.colVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPV.FieldName = "VPV"
        Me.colVPV.Name = "colVPV"
        Me.colVPV.OptionsColumn.AllowEdit = False
        Me.colVPV.OptionsColumn.AllowFocus = False
        Me.colVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPV", "{0:n2}")})
        Me.colVPV.Visible = True
        Me.colVPV.VisibleIndex = 10
        Me.colVPV.Width = 26
        '
        'colMPV
        '
        Me.colMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMPV.DisplayFormat.FormatString = "n2"
        Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        Me.colMPV.OptionsColumn.AllowEdit = False
        Me.colMPV.OptionsColumn.AllowFocus = False
        Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MPV", "{0:n2}")})
        Me.colMPV.Visible = True
        Me.colMPV.VisibleIndex = 11
        Me.colMPV.Width = 31
        '
        'colRMZ_VOZAC
        '
        Me.colRMZ_VOZAC.FieldName = "RMZ_VOZAC"
        Me.colRMZ_VOZAC.Name = "colRMZ_VOZAC"
        Me.colRMZ_VOZAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_VOZAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_VOZAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_AKTIVNO
        '
        Me.colRMZ_AKTIVNO.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_AKTIVNO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_AKTIVNO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_AKTIVNO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_AKTIVNO.FieldName = "RMZ_AKTIVNO"
        Me.colRMZ_AKTIVNO.Name = "colRMZ_AKTIVNO"
        Me.colRMZ_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colRMZ_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colRMZ_AKTIVNO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_AKTIVNO.Visible = True
        Me.colRMZ_AKTIVNO.VisibleIndex = 6
        Me.colRMZ_AKTIVNO.Width = 49
        '
        'colRMZ_OPIS
        '
        Me.colRMZ_OPIS.FieldName = "RMZ_OPIS"
        Me.colRMZ_OPIS.Name = "colRMZ_OPIS"
        Me.colRMZ_OPIS.OptionsColumn.AllowEdit = False
        Me.colRMZ_OPIS.OptionsColumn.AllowFocus = False
        Me.colRMZ_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_OPIS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_OPIS.Visible = True
        Me.colRMZ_OPIS.VisibleIndex = 7
        Me.colRMZ_OPIS.Width = 150
        '
        'colRMZ_VRIJEME
        '
        Me.colRMZ_VRIJEME.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_VRIJEME.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_VRIJEME.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_VRIJEME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_VRIJEME.DisplayFormat.FormatString = "HH:mm:ss"
        Me.colRMZ_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_VRIJEME.FieldName = "RMZ_VRIJEME"
        Me.colRMZ_VRIJEME.Name = "colRMZ_VRIJEME"
        Me.colRMZ_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colRMZ_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colRMZ_VRIJEME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_VRIJEME.Visible = True
        Me.colRMZ_VRIJEME.VisibleIndex = 8
        Me.colRMZ_VRIJEME.Width = 26
        '
        'colRMZ_POCETNI_DATUM
        '
        Me.colRMZ_POCETNI_DATUM.DisplayFormat.FormatString = "d"
        Me.colRMZ_POCETNI_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_POCETNI_DATUM.FieldName = "RMZ_POCETNI_DATUM"
        Me.colRMZ_POCETNI_DATUM.Name = "colRMZ_POCETNI_DATUM"
        Me.colRMZ_POCETNI_DATUM.OptionsColumn.AllowEdit = False
        Me.colRMZ_POCETNI_DATUM.OptionsColumn.AllowFocus = False
        Me.colRMZ_POCETNI_DATUM.Visible = True
        Me.colRMZ_POCETNI_DATUM.VisibleIndex = 9
        Me.colRMZ_POCETNI_DATUM.Width = 26
        '
        'colSALDO
        '
        Me.colSALDO.AppearanceCell.Options.UseTextOptions = True
        Me.colSALDO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSALDO.AppearanceHeader.Options.UseTextOptions = True
        Me.colSALDO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSALDO.Caption = "saldo"
        Me.colSALDO.DisplayFormat.FormatString = "n2"
        Me.colSALDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSALDO.FieldName = "SALDO"
        Me.colSALDO.Name = "colSALDO"
        Me.colSALDO.OptionsColumn.AllowEdit = False
        Me.colSALDO.OptionsColumn.AllowFocus = False
        Me.colSALDO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSALDO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SALDO", "{0:n2}")})
        '
        'colKOEF
        '
        Me.colKOEF.AppearanceCell.Options.UseTextOptions = True
        Me.colKOEF.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKOEF.AppearanceHeader.Options.UseTextOptions = True
        Me.colKOEF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKOEF.Caption = "koef"
        Me.colKOEF.DisplayFormat.FormatString = "n2"
        Me.colKOEF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOEF.FieldName = "KOEF"
        Me.colKOEF.Name = "colKOEF"
        Me.colKOEF.OptionsColumn.AllowEdit = False
        Me.colKOEF.OptionsColumn.AllowFocus = False
        Me.colKOEF.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colKOEF.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "KOEF", "{0:n2}")})
        '
        'colDOSPJELO
        '
        Me.colDOSPJELO.AppearanceCell.Options.UseTextOptions = True
        Me.colDOSPJELO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDOSPJELO.AppearanceHeader.Options.UseTextOptions = True
        Me.colDOSPJELO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDOSPJELO.Caption = "dospjelo"
        Me.colDOSPJELO.DisplayFormat.FormatString = "n2"
        Me.colDOSPJELO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOSPJELO.FieldName = "DOSPJELO"
        Me.colDOSPJELO.Name = "colDOSPJELO"
        Me.colDOSPJELO.OptionsColumn.AllowEdit = False
        Me.colDOSPJELO.OptionsColumn.AllowFocus = False
        Me.colDOSPJELO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colDOSPJELO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DOSPJELO", "{0:n2}")})
        '
        'colKOEF_DOSPJELO
        '
        Me.colKOEF_DOSPJELO.AppearanceCell.Options.UseTextOptions = True
        Me.colKOEF_DOSPJELO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKOEF_DOSPJELO.AppearanceHeader.Options.UseTextOptions = True
        Me.colKOEF_DOSPJELO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKOEF_DOSPJELO.Caption = "koef dospjelo"
        Me.colKOEF_DOSPJELO.DisplayFormat.FormatString = "n2"
        Me.colKOEF_DOSPJELO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKOEF_DOSPJELO.FieldName = "KOEF_DOSPJELO"
        Me.colKOEF_DOSPJELO.Name = "colKOEF_DOSPJELO"
        Me.colKOEF_DOSPJELO.OptionsColumn.AllowEdit = False
        Me.colKOEF_DOSPJELO.OptionsColumn.AllowFocus = False
        Me.colKOEF_DOSPJELO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colKOEF_DOSPJELO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "KOEF_DOSPJELO", "{0:n2}")})
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.Caption = "Napomena"
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
        '
        'imlDoc
        '
        Me.imlDoc.ImageStream = CType(resources.GetObject("imlDoc.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlDoc.TransparentColor = System.Drawing.Color.Transparent
        Me.imlDoc.Images.SetKeyName(0, "transparentna.png")
        Me.imlDoc.Images.SetKeyName(1, "icon_attachment.gif")
        Me.imlDoc.Images.SetKeyName(2, "doc_excel_16.png")
        Me.imlDoc.Images.SetKeyName(3, "doc_image.png")
        Me.imlDoc.Images.SetKeyName(4, "doc_pdf_16.png")
        Me.imlDoc.Images.SetKeyName(5, "doc_txt_16.png")
        Me.imlDoc.Images.SetKeyName(6, "doc_word_16.png")
        Me.imlDoc.Images.SetKeyName(7, "doc_zip.png")
        '
        'SCC
        '
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(201, 1)
        Me.SCC.Margin = New System.Windows.Forms.Padding(1)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.cboSifra)
        Me.SCC.Panel1.Controls.Add(Me.lbfSifra)
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.MinSize = 200
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.ScrollBarSmallChange = 3
        Me.SCC.Size = New System.Drawing.Size(692, 625)
        Me.SCC.SplitterPosition = 306
        Me.SCC.TabIndex = 12
        Me.SCC.Text = "SplitContainerControl1"
        '
        'cboSifra
        '
        Me.cboSifra.EnterMoveNextControl = True
        Me.cboSifra.Location = New System.Drawing.Point(0, 30)
        Me.cboSifra.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboSifra.Name = "cboSifra"
        Me.cboSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboSifra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSifra.Properties.NullText = ""
        Me.cboSifra.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboSifra.Properties.ShowFooter = False
        Me.cboSifra.Properties.ShowHeader = False
        Me.cboSifra.Size = New System.Drawing.Size(234, 20)
        Me.cboSifra.TabIndex = 11
        '
        'lbfSifra
        '
        Me.lbfSifra.Location = New System.Drawing.Point(0, 11)
        Me.lbfSifra.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lbfSifra.Name = "lbfSifra"
        Me.lbfSifra.Size = New System.Drawing.Size(34, 13)
        Me.lbfSifra.TabIndex = 10
        Me.lbfSifra.Text = "lbfSifra"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(466, 10)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 8
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 2
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Controls.Add(Me.SCC, 1, 0)
        Me.TableLayout.Controls.Add(Me.TLV, 0, 0)
        Me.TableLayout.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 1
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 627.0!))
        Me.TableLayout.Size = New System.Drawing.Size(894, 627)
        Me.TableLayout.TabIndex = 13
        '
        'TLV
        '
        Me.TLV.AllowDrop = True
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLV.Location = New System.Drawing.Point(3, 3)
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(194, 621)
        Me.TLV.TabIndex = 1
        '
        'tlvSKL_ID
        '
        Me.tlvSKL_ID.FieldName = "SKL_ID"
        Me.tlvSKL_ID.Name = "tlvSKL_ID"
        Me.tlvSKL_ID.OptionsColumn.AllowEdit = False
        Me.tlvSKL_ID.OptionsColumn.AllowFocus = False
        Me.tlvSKL_ID.OptionsColumn.AllowSort = False
        Me.tlvSKL_ID.OptionsColumn.FixedWidth = True
        Me.tlvSKL_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvSKL_NAZIV
        '
        Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.tlvSKL_NAZIV.MinWidth = 34
        Me.tlvSKL_NAZIV.Name = "tlvSKL_NAZIV"
        Me.tlvSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowSort = False
        Me.tlvSKL_NAZIV.Visible = True
        Me.tlvSKL_NAZIV.VisibleIndex = 0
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
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.ceOmogucen)
        Me.pnlZag.Controls.Add(Me.gcMjeseci)
        Me.pnlZag.Controls.Add(Me.blbSL2)
        Me.pnlZag.Controls.Add(Me.GLETenderi)
        Me.pnlZag.Controls.Add(Me.deDatumNarudzbe)
        Me.pnlZag.Controls.Add(Me.lblDatNarudzbe)
        Me.pnlZag.Controls.Add(Me.txtNarudzba)
        Me.pnlZag.Controls.Add(Me.lblNarudzba)
        Me.pnlZag.Controls.Add(Me.lbnVozac)
        Me.pnlZag.Controls.Add(Me.txtVozac)
        Me.pnlZag.Controls.Add(Me.lblVozac)
        Me.pnlZag.Controls.Add(Me.lblOznaka)
        Me.pnlZag.Controls.Add(Me.txtOznaka)
        Me.pnlZag.Controls.Add(Me.gcIsporuke)
        Me.pnlZag.Controls.Add(Me.LookUpValuta)
        Me.pnlZag.Controls.Add(Me.txtPrimalacOpis)
        Me.pnlZag.Controls.Add(Me.ComboVrstaFakture)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.ceStatVrijednostIzvoza)
        Me.pnlZag.Controls.Add(Me.lblStatVrijednostIzvoza)
        Me.pnlZag.Controls.Add(Me.deDatumOtpreme)
        Me.pnlZag.Controls.Add(Me.lblDatumOtpreme)
        Me.pnlZag.Controls.Add(Me.txtOtpremnica)
        Me.pnlZag.Controls.Add(Me.lblOtpremnica)
        Me.pnlZag.Controls.Add(Me.lblTender)
        Me.pnlZag.Controls.Add(Me.lblValuta)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.txtDpoDani)
        Me.pnlZag.Controls.Add(Me.lblDPO)
        Me.pnlZag.Controls.Add(Me.lblVrstaFakture)
        Me.pnlZag.Controls.Add(Me.lbnKontoPar)
        Me.pnlZag.Controls.Add(Me.txtKontoPar)
        Me.pnlZag.Controls.Add(Me.lblKontoPar)
        Me.pnlZag.Controls.Add(Me.txtPrimalac)
        Me.pnlZag.Controls.Add(Me.lblPrimalac)
        Me.pnlZag.Controls.Add(Me.lbnKupac)
        Me.pnlZag.Controls.Add(Me.txtKupac)
        Me.pnlZag.Controls.Add(Me.lblKupac)
        Me.pnlZag.Controls.Add(Me.lblUpozorenje)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(920, 40)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(1030, 558)
        Me.pnlZag.TabIndex = 6
        Me.pnlZag.Visible = False
        '
        'ceOmogucen
        '
        Me.ceOmogucen.EditValue = True
        Me.ceOmogucen.Location = New System.Drawing.Point(268, 495)
        Me.ceOmogucen.Name = "ceOmogucen"
        Me.ceOmogucen.Properties.Caption = "ceOmogucen"
        Me.ceOmogucen.Size = New System.Drawing.Size(90, 19)
        Me.ceOmogucen.TabIndex = 14
        '
        'gcMjeseci
        '
        Me.gcMjeseci.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcMjeseci.Controls.Add(Me.ceBezKrajnjegDatuma)
        Me.gcMjeseci.Controls.Add(Me.deKrajnjiDatum)
        Me.gcMjeseci.Controls.Add(Me.ceKrajnjiDatum)
        Me.gcMjeseci.Controls.Add(Me.deDatumOd)
        Me.gcMjeseci.Controls.Add(Me.lblDatumOd)
        Me.gcMjeseci.Controls.Add(Me.vrijemeIzvrsavanja)
        Me.gcMjeseci.Controls.Add(Me.lblVrijeme)
        Me.gcMjeseci.Controls.Add(Me.DnevnoPonavljanje)
        Me.gcMjeseci.Controls.Add(Me.SedmicnoPonavljanje)
        Me.gcMjeseci.Controls.Add(Me.MjesecnoPonavljanje)
        Me.gcMjeseci.Controls.Add(Me.GCPonavljanje)
        Me.gcMjeseci.Location = New System.Drawing.Point(364, 349)
        Me.gcMjeseci.Name = "gcMjeseci"
        Me.gcMjeseci.Size = New System.Drawing.Size(650, 165)
        Me.gcMjeseci.TabIndex = 46
        Me.gcMjeseci.Text = "gcMjeseci"
        '
        'ceBezKrajnjegDatuma
        '
        Me.ceBezKrajnjegDatuma.Location = New System.Drawing.Point(429, 141)
        Me.ceBezKrajnjegDatuma.Name = "ceBezKrajnjegDatuma"
        Me.ceBezKrajnjegDatuma.Properties.Caption = "ceBezKrajnjegDatuma"
        Me.ceBezKrajnjegDatuma.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.ceBezKrajnjegDatuma.Properties.RadioGroupIndex = 2
        Me.ceBezKrajnjegDatuma.Size = New System.Drawing.Size(153, 19)
        Me.ceBezKrajnjegDatuma.TabIndex = 16
        Me.ceBezKrajnjegDatuma.TabStop = False
        '
        'deKrajnjiDatum
        '
        Me.deKrajnjiDatum.EditValue = Nothing
        Me.deKrajnjiDatum.Location = New System.Drawing.Point(528, 119)
        Me.deKrajnjiDatum.Name = "deKrajnjiDatum"
        Me.deKrajnjiDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deKrajnjiDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deKrajnjiDatum.Size = New System.Drawing.Size(116, 20)
        Me.deKrajnjiDatum.TabIndex = 15
        '
        'ceKrajnjiDatum
        '
        Me.ceKrajnjiDatum.EditValue = True
        Me.ceKrajnjiDatum.Location = New System.Drawing.Point(429, 119)
        Me.ceKrajnjiDatum.Name = "ceKrajnjiDatum"
        Me.ceKrajnjiDatum.Properties.Caption = "ceKrajnjiDatum"
        Me.ceKrajnjiDatum.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.ceKrajnjiDatum.Properties.RadioGroupIndex = 2
        Me.ceKrajnjiDatum.Size = New System.Drawing.Size(102, 19)
        Me.ceKrajnjiDatum.TabIndex = 14
        '
        'deDatumOd
        '
        Me.deDatumOd.EditValue = Nothing
        Me.deDatumOd.Location = New System.Drawing.Point(307, 119)
        Me.deDatumOd.Name = "deDatumOd"
        Me.deDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumOd.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumOd.Properties.NullDate = New Date(1939, 7, 7, 17, 5, 3, 0)
        Me.deDatumOd.Size = New System.Drawing.Size(116, 20)
        Me.deDatumOd.TabIndex = 13
        '
        'lblDatumOd
        '
        Me.lblDatumOd.Location = New System.Drawing.Point(216, 122)
        Me.lblDatumOd.Name = "lblDatumOd"
        Me.lblDatumOd.Size = New System.Drawing.Size(55, 13)
        Me.lblDatumOd.TabIndex = 12
        Me.lblDatumOd.Text = "lblDatumOd"
        '
        'vrijemeIzvrsavanja
        '
        Me.vrijemeIzvrsavanja.EditValue = New Date(2010, 10, 26, 0, 0, 0, 0)
        Me.vrijemeIzvrsavanja.Location = New System.Drawing.Point(80, 119)
        Me.vrijemeIzvrsavanja.Name = "vrijemeIzvrsavanja"
        Me.vrijemeIzvrsavanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.vrijemeIzvrsavanja.Size = New System.Drawing.Size(116, 20)
        Me.vrijemeIzvrsavanja.TabIndex = 11
        '
        'lblVrijeme
        '
        Me.lblVrijeme.Location = New System.Drawing.Point(14, 122)
        Me.lblVrijeme.Name = "lblVrijeme"
        Me.lblVrijeme.Size = New System.Drawing.Size(45, 13)
        Me.lblVrijeme.TabIndex = 10
        Me.lblVrijeme.Text = "lblVrijeme"
        '
        'DnevnoPonavljanje
        '
        Me.DnevnoPonavljanje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DnevnoPonavljanje.Appearance.Options.UseBackColor = True
        Me.DnevnoPonavljanje.Location = New System.Drawing.Point(135, 18)
        Me.DnevnoPonavljanje.Margin = New System.Windows.Forms.Padding(0)
        Me.DnevnoPonavljanje.Name = "DnevnoPonavljanje"
        Me.DnevnoPonavljanje.Size = New System.Drawing.Size(509, 80)
        Me.DnevnoPonavljanje.TabIndex = 9
        '
        'SedmicnoPonavljanje
        '
        Me.SedmicnoPonavljanje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SedmicnoPonavljanje.Appearance.Options.UseBackColor = True
        Me.SedmicnoPonavljanje.Location = New System.Drawing.Point(141, 25)
        Me.SedmicnoPonavljanje.Name = "SedmicnoPonavljanje"
        Me.SedmicnoPonavljanje.Size = New System.Drawing.Size(509, 80)
        Me.SedmicnoPonavljanje.TabIndex = 8
        '
        'MjesecnoPonavljanje
        '
        Me.MjesecnoPonavljanje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MjesecnoPonavljanje.Appearance.Options.UseBackColor = True
        Me.MjesecnoPonavljanje.Location = New System.Drawing.Point(135, 25)
        Me.MjesecnoPonavljanje.Name = "MjesecnoPonavljanje"
        Me.MjesecnoPonavljanje.Size = New System.Drawing.Size(509, 80)
        Me.MjesecnoPonavljanje.TabIndex = 7
        '
        'GCPonavljanje
        '
        Me.GCPonavljanje.Controls.Add(Me.rgPonavljanje)
        Me.GCPonavljanje.Location = New System.Drawing.Point(6, 25)
        Me.GCPonavljanje.Name = "GCPonavljanje"
        Me.GCPonavljanje.Size = New System.Drawing.Size(123, 88)
        Me.GCPonavljanje.TabIndex = 6
        Me.GCPonavljanje.Text = "GroupControl1"
        '
        'rgPonavljanje
        '
        Me.rgPonavljanje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgPonavljanje.EnterMoveNextControl = True
        Me.rgPonavljanje.Location = New System.Drawing.Point(2, 22)
        Me.rgPonavljanje.Name = "rgPonavljanje"
        Me.rgPonavljanje.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPonavljanje.Properties.Appearance.Options.UseBackColor = True
        Me.rgPonavljanje.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgPonavljanje.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "dnevn"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "sedmic"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "mjes")})
        Me.rgPonavljanje.Size = New System.Drawing.Size(119, 64)
        Me.rgPonavljanje.TabIndex = 0
        '
        'blbSL2
        '
        Me.blbSL2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.blbSL2.Appearance.Options.UseFont = True
        Me.blbSL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blbSL2.Location = New System.Drawing.Point(260, 135)
        Me.blbSL2.Name = "blbSL2"
        Me.blbSL2.Size = New System.Drawing.Size(21, 13)
        Me.blbSL2.TabIndex = 62
        Me.blbSL2.Text = "SL-2"
        '
        'GLETenderi
        '
        Me.GLETenderi.EnterMoveNextControl = True
        Me.GLETenderi.Location = New System.Drawing.Point(133, 494)
        Me.GLETenderi.Name = "GLETenderi"
        Me.GLETenderi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GLETenderi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GLETenderi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLETenderi.Properties.NullText = ""
        Me.GLETenderi.Properties.PopupFormSize = New System.Drawing.Size(450, 300)
        Me.GLETenderi.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLETenderi.Size = New System.Drawing.Size(129, 20)
        Me.GLETenderi.TabIndex = 43
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVM, Me.colDM, Me.colUgovorDatum})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'colVM
        '
        Me.colVM.Caption = "GridColumn1"
        Me.colVM.FieldName = "VM"
        Me.colVM.Name = "colVM"
        Me.colVM.OptionsColumn.AllowEdit = False
        Me.colVM.OptionsColumn.AllowFocus = False
        Me.colVM.OptionsColumn.ShowInExpressionEditor = False
        '
        'colDM
        '
        Me.colDM.Caption = "UG"
        Me.colDM.FieldName = "DM"
        Me.colDM.Name = "colDM"
        Me.colDM.OptionsColumn.AllowEdit = False
        Me.colDM.OptionsColumn.AllowFocus = False
        Me.colDM.Visible = True
        Me.colDM.VisibleIndex = 0
        Me.colDM.Width = 260
        '
        'colUgovorDatum
        '
        Me.colUgovorDatum.AppearanceHeader.Options.UseTextOptions = True
        Me.colUgovorDatum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUgovorDatum.DisplayFormat.FormatString = "d"
        Me.colUgovorDatum.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUgovorDatum.FieldName = "DATUM"
        Me.colUgovorDatum.Name = "colUgovorDatum"
        Me.colUgovorDatum.OptionsColumn.AllowEdit = False
        Me.colUgovorDatum.OptionsColumn.AllowFocus = False
        Me.colUgovorDatum.Visible = True
        Me.colUgovorDatum.VisibleIndex = 1
        Me.colUgovorDatum.Width = 100
        '
        'deDatumNarudzbe
        '
        Me.deDatumNarudzbe.EditValue = Nothing
        Me.deDatumNarudzbe.EnterMoveNextControl = True
        Me.deDatumNarudzbe.Location = New System.Drawing.Point(133, 468)
        Me.deDatumNarudzbe.Name = "deDatumNarudzbe"
        Me.deDatumNarudzbe.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNarudzbe.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deDatumNarudzbe.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNarudzbe.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNarudzbe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNarudzbe.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNarudzbe.Properties.Mask.EditMask = ""
        Me.deDatumNarudzbe.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNarudzbe.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNarudzbe.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 35, 0)
        Me.deDatumNarudzbe.Size = New System.Drawing.Size(129, 20)
        Me.deDatumNarudzbe.TabIndex = 41
        '
        'lblDatNarudzbe
        '
        Me.lblDatNarudzbe.Location = New System.Drawing.Point(15, 471)
        Me.lblDatNarudzbe.Name = "lblDatNarudzbe"
        Me.lblDatNarudzbe.Size = New System.Drawing.Size(73, 13)
    End Sub
End Class
