Partial Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.colRF.OptionsColumn.AllowEdit = False
        Me.colRF.OptionsColumn.AllowFocus = False
        Me.colRF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colKASA
        '
        Me.colKASA.Caption = "KASA"
        Me.colKASA.FieldName = "RMZ_POS_KASA"
        Me.colKASA.Name = "colKASA"
        Me.colKASA.OptionsColumn.AllowEdit = False
        Me.colKASA.OptionsColumn.AllowFocus = False
        Me.colKASA.OptionsColumn.FixedWidth = True
        Me.colKASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colVD
        '
        Me.colVD.Caption = "VD"
        Me.colVD.FieldName = "RMZ_VD"
        Me.colVD.Name = "colVD"
        Me.colVD.OptionsColumn.AllowEdit = False
        Me.colVD.OptionsColumn.AllowFocus = False
        Me.colVD.OptionsColumn.ShowInCustomizationForm = False
        Me.colVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPODVD
        '
        Me.colPODVD.Caption = "PODVD"
        Me.colPODVD.FieldName = "RMZ_PodVD"
        Me.colPODVD.Name = "colPODVD"
        Me.colPODVD.OptionsColumn.AllowEdit = False
        Me.colPODVD.OptionsColumn.AllowFocus = False
        Me.colPODVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPODVD.Visible = True
        Me.colPODVD.VisibleIndex = 7
        '
        'colknjizeno
        '
        Me.colknjizeno.Caption = "knjizeno"
        Me.colknjizeno.FieldName = "RMZ_KNJIZENO"
        Me.colknjizeno.Name = "colknjizeno"
        Me.colknjizeno.OptionsColumn.AllowEdit = False
        Me.colknjizeno.OptionsColumn.AllowFocus = False
        Me.colknjizeno.OptionsColumn.ShowInCustomizationForm = False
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
        'colVN
        '
        Me.colVN.Caption = "vn"
        Me.colVN.FieldName = "RMZ_VN"
        Me.colVN.Name = "colVN"
        Me.colVN.OptionsColumn.AllowEdit = False
        Me.colVN.OptionsColumn.AllowFocus = False
        Me.colVN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colNALOG
        '
        Me.colNALOG.Caption = "nalog"
        Me.colNALOG.FieldName = "RMZ_NALOG"
        Me.colNALOG.Name = "colNALOG"
        Me.colNALOG.OptionsColumn.AllowEdit = False
        Me.colNALOG.OptionsColumn.AllowFocus = False
        Me.colNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colDATNALOG
        '
        Me.colDATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colDATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDATNALOG.Caption = "DATNALOG"
        Me.colDATNALOG.DisplayFormat.FormatString = "d"
        Me.colDATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colDATNALOG.Name = "colDATNALOG"
        Me.colDATNALOG.OptionsColumn.AllowEdit = False
        Me.colDATNALOG.OptionsColumn.AllowFocus = False
        Me.colDATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSCHID
        '
        Me.colSCHID.FieldName = "SCH_ID"
        Me.colSCHID.Name = "colSCHID"
        Me.colSCHID.OptionsColumn.AllowEdit = False
        Me.colSCHID.OptionsColumn.AllowFocus = False
        Me.colSCHID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colOTAC_ID
        '
        Me.colOTAC_ID.Caption = "OTAC_ID"
        Me.colOTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colOTAC_ID.Name = "colOTAC_ID"
        Me.colOTAC_ID.OptionsColumn.AllowEdit = False
        Me.colOTAC_ID.OptionsColumn.AllowFocus = False
        Me.colOTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colP_UPOZORENJE
        '
        Me.colP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.colP_UPOZORENJE.Name = "colP_UPOZORENJE"
        Me.colP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.colP_UPOZORENJE.OptionsColumn.AllowFocus = False
        Me.colP_UPOZORENJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_ISPORUKA_STATUS
        '
        Me.colRMZ_ISPORUKA_STATUS.FieldName = "RMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.Name = "colRMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_ISPORUKA_STATUS.Visible = True
        Me.colRMZ_ISPORUKA_STATUS.VisibleIndex = 8
        '
        'colRMZ_MJESEC_PUMPA
        '
        Me.colRMZ_MJESEC_PUMPA.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_MJESEC_PUMPA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRMZ_MJESEC_PUMPA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_MJESEC_PUMPA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRMZ_MJESEC_PUMPA.FieldName = "RMZ_MJESEC_PUMPA"
        Me.colRMZ_MJESEC_PUMPA.Name = "colRMZ_MJESEC_PUMPA"
        Me.colRMZ_MJESEC_PUMPA.OptionsColumn.AllowEdit = False
        Me.colRMZ_MJESEC_PUMPA.OptionsColumn.AllowFocus = False
        Me.colRMZ_MJESEC_PUMPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_GODINA_PISTOLJ
        '
        Me.colRMZ_GODINA_PISTOLJ.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_GODINA_PISTOLJ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRMZ_GODINA_PISTOLJ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_GODINA_PISTOLJ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRMZ_GODINA_PISTOLJ.FieldName = "RMZ_GODINA_PISTOLJ"
        Me.colRMZ_GODINA_PISTOLJ.Name = "colRMZ_GODINA_PISTOLJ"
        Me.colRMZ_GODINA_PISTOLJ.OptionsColumn.AllowEdit = False
        Me.colRMZ_GODINA_PISTOLJ.OptionsColumn.AllowFocus = False
        '
        'colRMZ_POS_SIFRAOSIGURANJA
        '
        Me.colRMZ_POS_SIFRAOSIGURANJA.Caption = "oznaka"
        Me.colRMZ_POS_SIFRAOSIGURANJA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.Name = "colRMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colMPV
        '
        Me.colMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMPV.Caption = "MPV"
        Me.colMPV.DisplayFormat.FormatString = "n2"
        Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        Me.colMPV.OptionsColumn.AllowEdit = False
        Me.colMPV.OptionsColumn.AllowFocus = False
        Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MPV", "{0:n2}")})
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(872, 166)
        Me.GCSta.TabIndex = 1
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colRMS_STATUS, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_POPUSTPOS, Me.colRMS_POPUSTV, Me.colRMS_POREZ, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZMPV, Me.colVS, Me.colAGP_NAZIV, Me.colRMS_TARIFA, Me.colART_POS_PLUKASE})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", Me.colRMS_IZLAZMPV, "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsSelection.MultiSelect = True
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "RMS_ID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "RMS_SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 45
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "ART_KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "ART_NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 45
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "ART_JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 50
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "ART_GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_GRUPA.Width = 44
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.Caption = "RMS_STATUS"
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMS_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_IZLAZ.Caption = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 3
        Me.colRMS_IZLAZ.Width = 44
        '
        'colRMS_NC
        '
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_NC.Caption = "RMS_NC"
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_NC.Width = 44
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_MARZA.Caption = "RMS_MARZA"
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MARZA.Width = 44
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_VPC.Caption = "RMS_VPC"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_VPC.Width = 44
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_MPC.Caption = "RMS_MPC"
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 4
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTPOS.Caption = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 5
        Me.colRMS_POPUSTPOS.Width = 44
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_POPUSTV.Caption = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTV.Width = 44
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_POREZ.Caption = "RMS_POREZ"
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POREZ.Width = 44
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}")})
        Me.colRMS_IZLAZVPV.Width = 44
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_IZLAZMPV.Caption = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRMS_IZLAZMPV.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 6
        Me.colRMS_IZLAZMPV.Width = 64
        '
        'colVS
        '
        Me.colVS.Caption = "VS"
        Me.colVS.FieldName = "VS"
        Me.colVS.Name = "colVS"
        Me.colVS.OptionsColumn.AllowEdit = False
        Me.colVS.OptionsColumn.AllowFocus = False
        Me.colVS.OptionsColumn.ShowInCustomizationForm = False
        Me.colVS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_POS_PLUKASE
        '
        Me.colART_POS_PLUKASE.Caption = "PLU"
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'pnlDole
        '
        Me.pnlDole.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDole.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Location = New System.Drawing.Point(0, 167)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(874, 42)
        Me.pnlDole.TabIndex = 2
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
        Me.btnNovaStavka.Location = New System.Drawing.Point(653, 5)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(762, 5)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.lblOznaka)
        Me.pnlZag.Controls.Add(Me.txtOznaka)
        Me.pnlZag.Controls.Add(Me.ceStatVrijednostIzvoza)
        Me.pnlZag.Controls.Add(Me.lblStatVrijednostIzvoza)
        Me.pnlZag.Controls.Add(Me.GCCijene)
        Me.pnlZag.Controls.Add(Me.LookUpValuta)
        Me.pnlZag.Controls.Add(Me.ComboVrstaFakture)
        Me.pnlZag.Controls.Add(Me.txtBF)
        Me.pnlZag.Controls.Add(Me.lblBF)
        Me.pnlZag.Controls.Add(Me.GCNacinPlacanja)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtBFStornoDokumenta)
        Me.pnlZag.Controls.Add(Me.lblBFStornoDokumenta)
        Me.pnlZag.Controls.Add(Me.lblValuta)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.deDPO)
        Me.pnlZag.Controls.Add(Me.txtDpoDani)
        Me.pnlZag.Controls.Add(Me.lblDPO)
        Me.pnlZag.Controls.Add(Me.lblVrstaFakture)
        Me.pnlZag.Controls.Add(Me.lbnKontoPar)
        Me.pnlZag.Controls.Add(Me.txtKontoPar)
        Me.pnlZag.Controls.Add(Me.lblKontoPar)
        Me.pnlZag.Controls.Add(Me.lbnKupac)
        Me.pnlZag.Controls.Add(Me.txtKupac)
        Me.pnlZag.Controls.Add(Me.lblKupac)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.PictureEdit2)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.lblPoslovnePolitike)
        Me.pnlZag.Controls.Add(Me.lblUpozorenje)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(89, 10)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(896, 526)
        Me.pnlZag.TabIndex = 18
        Me.pnlZag.Visible = False
        '
        'lblOznaka
        '
        Me.lblOznaka.Location = New System.Drawing.Point(326, 327)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 59
        Me.lblOznaka.Text = "lblOznaka"
        '
        'txtOznaka
        '
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(378, 324)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(129, 20)
        Me.txtOznaka.TabIndex = 28
        '
        'ceStatVrijednostIzvoza
        '
        Me.ceStatVrijednostIzvoza.EnterMoveNextControl = True
        Me.ceStatVrijednostIzvoza.Location = New System.Drawing.Point(132, 324)
        Me.ceStatVrijednostIzvoza.MenuManager = Me.BarManager1
        Me.ceStatVrijednostIzvoza.Name = "ceStatVrijednostIzvoza"
        Me.ceStatVrijednostIzvoza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStatVrijednostIzvoza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStatVrijednostIzvoza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStatVrijednostIzvoza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceStatVrijednostIzvoza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStatVrijednostIzvoza.Properties.EditFormat.FormatString = "n2"
        Me.ceStatVrijednostIzvoza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStatVrijednostIzvoza.Properties.Mask.EditMask = "n2"
        Me.ceStatVrijednostIzvoza.Properties.Precision = 2
        Me.ceStatVrijednostIzvoza.Size = New System.Drawing.Size(159, 20)
        Me.ceStatVrijednostIzvoza.TabIndex = 27
        '
        'lblStatVrijednostIzvoza
        '
        Me.lblStatVrijednostIzvoza.Location = New System.Drawing.Point(16, 327)
        Me.lblStatVrijednostIzvoza.Name = "lblStatVrijednostIzvoza"
        Me.lblStatVrijednostIzvoza.Size = New System.Drawing.Size(110, 13)
        Me.lblStatVrijednostIzvoza.TabIndex = 26
        Me.lblStatVrijednostIzvoza.Text = "lblStatVrijednostIzvoza"
        '
        'GCCijene
        '
        Me.GCCijene.Controls.Add(Me.rgVrstaCijena)
        Me.GCCijene.Location = New System.Drawing.Point(134, 409)
        Me.GCCijene.Name = "GCCijene"
        Me.GCCijene.Size = New System.Drawing.Size(375, 81)
        Me.GCCijene.TabIndex = 28
        Me.GCCijene.TabStop = True
        Me.GCCijene.Text = "GCCijene"
        '
        'rgVrstaCijena
        '
        Me.rgVrstaCijena.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrstaCijena.EditValue = CType(0, Short)
        Me.rgVrstaCijena.EnterMoveNextControl = True
        Me.rgVrstaCijena.Location = New System.Drawing.Point(2, 23)
        Me.rgVrstaCijena.Name = "rgVrstaCijena"
        Me.rgVrstaCijena.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaCijena.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaCijena.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "po mpc"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "po vpc")})
        Me.rgVrstaCijena.Size = New System.Drawing.Size(371, 56)
        Me.rgVrstaCijena.TabIndex = 0
        '
        'LookUpValuta
        '
        Me.LookUpValuta.EnterMoveNextControl = True
        Me.LookUpValuta.Location = New System.Drawing.Point(134, 119)
        Me.LookUpValuta.Name = "LookUpValuta"
        Me.LookUpValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LookUpValuta.Properties.NullText = ""
        Me.LookUpValuta.Properties.ShowFooter = False
        Me.LookUpValuta.Properties.ShowHeader = False
        Me.LookUpValuta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta.Size = New System.Drawing.Size(159, 20)
        Me.LookUpValuta.TabIndex = 17
        '
        'ComboVrstaFakture
        '
        Me.ComboVrstaFakture.EnterMoveNextControl = True
        Me.ComboVrstaFakture.Location = New System.Drawing.Point(134, 145)
        Me.ComboVrstaFakture.MenuManager = Me.BarManager1
        Me.ComboVrstaFakture.Name = "ComboVrstaFakture"
        Me.ComboVrstaFakture.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboVrstaFakture.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboVrstaFakture.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboVrstaFakture.Properties.DropDownRows = 4
        Me.ComboVrstaFakture.Properties.ImmediatePopup = True
        Me.ComboVrstaFakture.Properties.Items.AddRange(New Object() {"Normalna faktura", "Avansna faktura", "Reklamirana faktura"})
        Me.ComboVrstaFakture.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboVrstaFakture.Size = New System.Drawing.Size(159, 20)
        Me.ComboVrstaFakture.TabIndex = 19
        '
        'txtBF
        '
        Me.txtBF.Enabled = False
        Me.txtBF.EnterMoveNextControl = True
        Me.txtBF.Location = New System.Drawing.Point(134, 197)
        Me.txtBF.MenuManager = Me.BarManager1
        Me.txtBF.Name = "txtBF"
        Me.txtBF.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtBF.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBF.Properties.MaxLength = 30
        Me.txtBF.Size = New System.Drawing.Size(159, 20)
        Me.txtBF.TabIndex = 23
        Me.txtBF.TabStop = False
        '
        'lblBF
        '
        Me.lblBF.Location = New System.Drawing.Point(16, 200)
        Me.lblBF.Name = "lblBF"
        Me.lblBF.Size = New System.Drawing.Size(22, 13)
        Me.lblBF.TabIndex = 22
        Me.lblBF.Text = "lblBF"
        '
        'GCNacinPlacanja
        '
        Me.GCNacinPlacanja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNacinPlacanja.Location = New System.Drawing.Point(307, 96)
        Me.GCNacinPlacanja.MainView = Me.GVNacinPlacanja
        Me.GCNacinPlacanja.MenuManager = Me.BarManager1
        Me.GCNacinPlacanja.Name = "GCNacinPlacanja"
        Me.GCNacinPlacanja.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepNacinPlacanja, Me.RepIznosUplate})
        Me.GCNacinPlacanja.Size = New System.Drawing.Size(413, 121)
        Me.GCNacinPlacanja.TabIndex = 44
        Me.GCNacinPlacanja.TabStop = False
        Me.GCNacinPlacanja.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNacinPlacanja})
        '
        'GVNacinPlacanja
        '
        Me.GVNacinPlacanja.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNP_RMZ_ID, Me.colNP_ID, Me.colNP_NAZIV, Me.colRMZ_UPLATA})
        Me.GVNacinPlacanja.GridControl = Me.GCNacinPlacanja
        Me.GVNacinPlacanja.Name = "GVNacinPlacanja"
        Me.GVNacinPlacanja.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GVNacinPlacanja.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsCustomization.AllowFilter = False
        Me.GVNacinPlacanja.OptionsCustomization.AllowGroup = False
        Me.GVNacinPlacanja.OptionsNavigation.AutoFocusNewRow = True
        Me.GVNacinPlacanja.OptionsNavigation.UseTabKey = False
        Me.GVNacinPlacanja.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GVNacinPlacanja.OptionsView.ShowGroupPanel = False
        Me.GVNacinPlacanja.ViewCaption = "mehaga"
        '
        'colNP_RMZ_ID
        '
        Me.colNP_RMZ_ID.FieldName = "NP_RMZ_ID"
        Me.colNP_RMZ_ID.Name = "colNP_RMZ_ID"
        Me.colNP_RMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colNP_ID
        '
        Me.colNP_ID.Caption = "NP_ID"
        Me.colNP_ID.ColumnEdit = Me.RepNacinPlacanja
        Me.colNP_ID.FieldName = "NP_ID"
        Me.colNP_ID.Name = "colNP_ID"
        Me.colNP_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colNP_ID.Visible = True
        Me.colNP_ID.VisibleIndex = 0
        '
        'RepNacinPlacanja
        '
        Me.RepNacinPlacanja.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepNacinPlacanja.AppearanceFocused.Options.UseBackColor = True
        Me.RepNacinPlacanja.AutoHeight = False
        Me.RepNacinPlacanja.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNacinPlacanja.ImmediatePopup = True
        Me.RepNacinPlacanja.Name = "RepNacinPlacanja"
        Me.RepNacinPlacanja.NullText = ""
        Me.RepNacinPlacanja.ShowFooter = False
        Me.RepNacinPlacanja.ShowHeader = False
        '
        'colNP_NAZIV
        '
        Me.colNP_NAZIV.Caption = "NP_NAZIV"
        Me.colNP_NAZIV.ColumnEdit = Me.RepNacinPlacanja
        Me.colNP_NAZIV.FieldName = "NP_NAZIV"
        Me.colNP_NAZIV.Name = "colNP_NAZIV"
        '
        'colRMZ_UPLATA
        '
        Me.colRMZ_UPLATA.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_UPLATA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_UPLATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_UPLATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_UPLATA.ColumnEdit = Me.RepIznosUplate
        Me.colRMZ_UPLATA.DisplayFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_UPLATA.FieldName = "RMZ_UPLATA"
        Me.colRMZ_UPLATA.Name = "colRMZ_UPLATA"
        Me.colRMZ_UPLATA.Visible = True
        Me.colRMZ_UPLATA.VisibleIndex = 1
        '
        'RepIznosUplate
        '
        Me.RepIznosUplate.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepIznosUplate.AppearanceFocused.Options.UseBackColor = True
        Me.RepIznosUplate.AutoHeight = False
        Me.RepIznosUplate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepIznosUplate.DisplayFormat.FormatString = "n2"
        Me.RepIznosUplate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.EditFormat.FormatString = "n2"
        Me.RepIznosUplate.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.Mask.EditMask = "n2"
        Me.RepIznosUplate.Name = "RepIznosUplate"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(134, 223)
        Me.txtNapomena.MenuManager = Me.BarManager1
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(586, 95)
        Me.txtNapomena.TabIndex = 25
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(16, 226)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 24
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtBFStornoDokumenta
        '
        Me.txtBFStornoDokumenta.EnterMoveNextControl = True
        Me.txtBFStornoDokumenta.Location = New System.Drawing.Point(134, 171)
        Me.txtBFStornoDokumenta.MenuManager = Me.BarManager1
        Me.txtBFStornoDokumenta.Name = "txtBFStornoDokumenta"
        Me.txtBFStornoDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBFStornoDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBFStornoDokumenta.Properties.MaxLength = 30
        Me.txtBFStornoDokumenta.Size = New System.Drawing.Size(159, 20)
        Me.txtBFStornoDokumenta.TabIndex = 21
        Me.txtBFStornoDokumenta.Visible = False
        '
        'lblBFStornoDokumenta
        '
        Me.lblBFStornoDokumenta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBFStornoDokumenta.Appearance.Options.UseFont = True
        Me.lblBFStornoDokumenta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBFStornoDokumenta.Location = New System.Drawing.Point(16, 174)
        Me.lblBFStornoDokumenta.Name = "lblBFStornoDokumenta"
        Me.lblBFStornoDokumenta.Size = New System.Drawing.Size(60, 13)
        Me.lblBFStornoDokumenta.TabIndex = 20
        Me.lblBFStornoDokumenta.Text = "lblStornoDok"
        Me.lblBFStornoDokumenta.Visible = False
        '
        'lblValuta
        '
        Me.lblValuta.Location = New System.Drawing.Point(16, 122)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 16
        Me.lblValuta.Text = "lblValuta"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(307, 70)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 12
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(134, 67)
        Me.txtObrJed.MenuManager = Me.BarManager1
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 4
        Me.txtObrJed.Size = New System.Drawing.Size(159, 20)
        Me.txtObrJed.TabIndex = 11
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(16, 70)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 10
        Me.lblObrJed.Text = "lblObrJed"
        '
        'deDPO
        '
        Me.deDPO.EditValue = Nothing
        Me.deDPO.EnterMoveNextControl = True
        Me.deDPO.Location = New System.Drawing.Point(193, 93)
        Me.deDPO.MenuManager = Me.BarManager1
        Me.deDPO.Name = "deDPO"
        Me.deDPO.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deDPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPO.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPO.Properties.NullDate = New Date(1939, 7, 7, 16, 45, 18, 0)
        Me.deDPO.Size = New System.Drawing.Size(100, 20)
        Me.deDPO.TabIndex = 15
        '
        'txtDpoDani
        '
        Me.txtDpoDani.EnterMoveNextControl = True
        Me.txtDpoDani.Location = New System.Drawing.Point(134, 93)
        Me.txtDpoDani.MenuManager = Me.BarManager1
        Me.txtDpoDani.Name = "txtDpoDani"
        Me.txtDpoDani.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDpoDani.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDpoDani.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    End Sub

End Class
