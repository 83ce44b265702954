Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureForm))
        DirectCast(Me.GVSta, DevExpress.XtraGrid.Views.Base.ColumnView).OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        Me.colRMS_ID.Caption = "STAID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 76
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 76
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 50
        Me.colART_GRUPA.Caption = "GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Width = 45
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.Caption = "KOLICINA"
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 3
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC.Caption = "NC"
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_NC.Width = 44
        Me.colRMS_MARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MARZA.Caption = "MARZA"
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MARZA.Width = 44
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.Caption = "CIJENABEZ"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_VPC.Width = 44
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.Caption = "CIJENASA"
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 4
        Me.colRMS_MPC.Width = 128
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_POPUSTPOS.Caption = "POPUSTPOS"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 5
        Me.colRMS_POPUSTV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTV.Caption = "POPUST"
        Me.colRMS_POPUSTV.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTV.Width = 44
        Me.colRMS_POPUSTRACUNICA.Caption = "POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.FieldName = "RMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.Name = "colRMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTRACUNICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTRACUNICA.Width = 44
        Me.colRMS_POPUSTOPIS.Caption = "POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.FieldName = "RMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.Name = "colRMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTOPIS.Width = 44
        Me.colRMS_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POREZ.Caption = "POREZ"
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POREZ.Width = 44
        Me.colRMS_IZLAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZVPV.Caption = "IZNOSBEZ"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}")})
        Me.colRMS_IZLAZVPV.Visible = True
        Me.colRMS_IZLAZVPV.VisibleIndex = 6
        Me.colRMS_IZLAZVPV.Width = 76
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.Caption = "IZNOSSA"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}")})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 7
        Me.colRMS_IZLAZMPV.Width = 111
        Me.colVS.Caption = "VS"
        Me.colVS.FieldName = "VS"
        Me.colVS.Name = "colVS"
        Me.colVS.OptionsColumn.AllowEdit = False
        Me.colVS.OptionsColumn.AllowFocus = False
        Me.colVS.OptionsColumn.ShowInCustomizationForm = False
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAGP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_GARANCIJA.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA.Name = "colRMS_GARANCIJA"
        Me.colRMS_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colRMS_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCUSTOMSUMMPV.DisplayFormat.FormatString = "n6"
        Me.colCUSTOMSUMMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUSTOMSUMMPV.FieldName = "CUSTOMSUMMPV"
        Me.colCUSTOMSUMMPV.Name = "colCUSTOMSUMMPV"
        Me.colCUSTOMSUMMPV.OptionsColumn.AllowEdit = False
        Me.colCUSTOMSUMMPV.OptionsColumn.AllowFocus = False
        Me.colCUSTOMSUMMPV.OptionsColumn.ShowInCustomizationForm = False
        Me.colCUSTOMSUMMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_PROIZVID.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID.Name = "colART_PROIZVID"
        Me.colART_PROIZVID.OptionsColumn.AllowEdit = False
        Me.colART_PROIZVID.OptionsColumn.AllowFocus = False
        Me.colART_PROIZVID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRaspolozivostStavke.Caption = "Raspolož."
        Me.colRaspolozivostStavke.DisplayFormat.FormatString = "n2"
        Me.colRaspolozivostStavke.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRaspolozivostStavke.FieldName = "RaspolozivostStavke"
        Me.colRaspolozivostStavke.Name = "colRaspolozivostStavke"
        Me.colRaspolozivostStavke.OptionsColumn.AllowEdit = False
        Me.colRaspolozivostStavke.OptionsColumn.AllowFocus = False
        Me.colRaspolozivostStavke.OptionsColumn.FixedWidth = True
        Me.colRaspolozivostStavke.OptionsColumn.ShowInCustomizationForm = False
        Me.colRaspolozivostStavke.Width = 60
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZNV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZNV.FieldName = "RMS_IZLAZNV"
        Me.colRMS_IZLAZNV.Name = "colRMS_IZLAZNV"
        Me.colRMS_IZLAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZNV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRMS_IZLAZMARZAV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMARZAV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMARZAV.FieldName = "RMS_IZLAZMARZAV"
        Me.colRMS_IZLAZMARZAV.Name = "colRMS_IZLAZMARZAV"
        Me.colRMS_IZLAZMARZAV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMARZAV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMARZAV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMARZA_POS.AppearanceCell.Options.UseTextOptions = True
        Me.colMARZA_POS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMARZA_POS.AppearanceHeader.Options.UseTextOptions = True
        Me.colMARZA_POS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMARZA_POS.Caption = "marza pos"
        Me.colMARZA_POS.DisplayFormat.FormatString = "n2"
        Me.colMARZA_POS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMARZA_POS.FieldName = "MARZA_POS"
        Me.colMARZA_POS.Name = "colMARZA_POS"
        Me.colMARZA_POS.OptionsColumn.AllowEdit = False
        Me.colMARZA_POS.OptionsColumn.AllowFocus = False
        Me.colMARZA_POS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_ORGBROJ.Caption = "org broj"
        Me.colART_ORGBROJ.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJ.Name = "colART_ORGBROJ"
        Me.colART_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colART_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colART_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_BREND.Caption = "brend"
        Me.colART_BREND.FieldName = "ART_BREND"
        Me.colART_BREND.Name = "colART_BREND"
        Me.colART_BREND.OptionsColumn.AllowEdit = False
        Me.colART_BREND.OptionsColumn.AllowFocus = False
        Me.colART_BREND.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'pnlDole
        '
        Me.pnlDole.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDole.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDole.Controls.Add(Me.btnKnjizi)
        Me.pnlDole.Controls.Add(Me.btnPrint)
        Me.pnlDole.Controls.Add(Me.btnServisi)
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Location = New System.Drawing.Point(0, 266)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(690, 42)
        Me.pnlDole.TabIndex = 2
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(334, 4)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 13
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(116, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPopis), New DevExpress.XtraBars.LinkPersistInfo(Me.btnZbirnoPrintanje), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCarinskeDadzbine), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEvidencijaGotovihPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintLabele), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintZPC), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOL_Pecat, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOL_PecatMunicija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOL_Obavijest), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOL_ObavijestMunicija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTovarniList, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUgovori_Template)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPopis
        '
        Me.btnPopis.Caption = "btnPopis"
        Me.btnPopis.Id = 1
        Me.btnPopis.ImageOptions.Image = CType(resources.GetObject("btnPopis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPopis.Name = "btnPopis"
        '
        'btnZbirnoPrintanje
        '
        Me.btnZbirnoPrintanje.Caption = "btnZbirnoPrintanje"
        Me.btnZbirnoPrintanje.Id = 23
        Me.btnZbirnoPrintanje.ImageOptions.Image = CType(resources.GetObject("btnZbirnoPrintanje.ImageOptions.Image"), System.Drawing.Image)
        Me.btnZbirnoPrintanje.Name = "btnZbirnoPrintanje"
        '
        'btnCarinskeDadzbine
        '
        Me.btnCarinskeDadzbine.Caption = "Carinske dadžbine"
        Me.btnCarinskeDadzbine.Id = 25
        Me.btnCarinskeDadzbine.ImageOptions.Image = CType(resources.GetObject("btnCarinskeDadzbine.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCarinskeDadzbine.Name = "btnCarinskeDadzbine"
        '
        'btnEvidencijaGotovihPrint
        '
        Me.btnEvidencijaGotovihPrint.Caption = "btnEvidencijaGotovihPrint"
        Me.btnEvidencijaGotovihPrint.Id = 54
        Me.btnEvidencijaGotovihPrint.ImageOptions.Image = CType(resources.GetObject("btnEvidencijaGotovihPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEvidencijaGotovihPrint.Name = "btnEvidencijaGotovihPrint"
        '
        'btnPrintLabele
        '
        Me.btnPrintLabele.Caption = "btnPrintLabele"
        Me.btnPrintLabele.Id = 27
        Me.btnPrintLabele.ImageOptions.Image = CType(resources.GetObject("btnPrintLabele.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintLabele.Name = "btnPrintLabele"
        '
        'btnPrintZPC
        '
        Me.btnPrintZPC.Caption = "btnPrintZPC"
        Me.btnPrintZPC.Id = 30
        Me.btnPrintZPC.ImageOptions.Image = CType(resources.GetObject("btnPrintZPC.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintZPC.Name = "btnPrintZPC"
        '
        'btnOL_Pecat
        '
        Me.btnOL_Pecat.Caption = "btnOL_Pecat"
        Me.btnOL_Pecat.Id = 41
        Me.btnOL_Pecat.Name = "btnOL_Pecat"
        '
        'btnOL_PecatMunicija
        '
        Me.btnOL_PecatMunicija.Caption = "btnOL_PecatMunicija"
        Me.btnOL_PecatMunicija.Id = 43
        Me.btnOL_PecatMunicija.Name = "btnOL_PecatMunicija"
        '
        'btnOL_Obavijest
        '
        Me.btnOL_Obavijest.Caption = "btnOL_Obavijest"
        Me.btnOL_Obavijest.Id = 42
        Me.btnOL_Obavijest.Name = "btnOL_Obavijest"
        '
        'btnOL_ObavijestMunicija
        '
        Me.btnOL_ObavijestMunicija.Caption = "btnOL_ObavijestMunicija"
        Me.btnOL_ObavijestMunicija.Id = 44
        Me.btnOL_ObavijestMunicija.Name = "btnOL_ObavijestMunicija"
        '
        'btnTovarniList
        '
        Me.btnTovarniList.Caption = "btnTovarniList"
        Me.btnTovarniList.Id = 59
        Me.btnTovarniList.Name = "btnTovarniList"
        '
        'btnUgovori_Template
        '
        Me.btnUgovori_Template.Caption = "btnUgovori_Template"
        Me.btnUgovori_Template.Id = 64
        Me.btnUgovori_Template.ImageOptions.Image = CType(resources.GetObject("btnUgovori_Template.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUgovori_Template.Name = "btnUgovori_Template"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisPredracuni, Me.btnPopis, Me.btnSnimiIzgled, Me.btnServisKreiranjeStornoFakture, Me.btnDefaultIzgled, Me.btnSnimiStaZatvori, Me.btnNovaFakturaIzPomocnih, Me.btnKopiranjeDokumenata, Me.btnNovaFakturaIzServisnihNaloga, Me.btnServisiPromjenaPartnera, Me.btnServisiPromjenaSkladista, Me.btnExportJedinicneDeklaracije, Me.btnExportKolicinskeDeklaracije, Me.btnNovaFakturaizRN, Me.btnZbirnoPrintanje, Me.btnExportFakture, Me.btnCarinskeDadzbine, Me.btnKontrolaCijena, Me.btnPrintLabele, Me.btnMobilniCitaci, Me.btnServisiMobilniCitaci, Me.btnPrintZPC, Me.btnEvviriaUpraviteljKreiranje, Me.btnEvviriaUpraviteljKreiranjeJedinicno, Me.btnKopiranjeViseDokumenata, Me.btnNovaFakturaPomocni, Me.btnServisKreiranjeStavkeIzPomDok, Me.btnNovaFakturaIzServisaVozila, Me.btnServisiFakturaZaZavod, Me.btnServisKreiranjeStavkiWizard, Me.btnExportJedinicneDeklaracijeCSV, Me.btnExportKolicinskeDeklaracijeCSV, Me.btnOL_Pecat, Me.btnOL_Obavijest, Me.btnOL_PecatMunicija, Me.btnOL_ObavijestMunicija, Me.btnImportFakture, Me.btnServisIzPrijenosnica, Me.subMeniExporti, Me.btnSerisizKalkulacija, Me.btnFEFOUnion2, Me.btnStavkeInvRazlike, Me.subMenuImporti, Me.btnImportZalrario, Me.btnBrisiSVETekuceFakture, Me.btnEvidencijaGotovihPrint, Me.btnPromjenaDatuma, Me.btnAutoSizeFrome, Me.btnExportFakture2, Me.btnImportExcel, Me.btnTovarniList, Me.btnExportExcelSifra, Me.btnExportExcelBarCode, Me.btnDodavanjeViseStavki, Me.btnExportExcelKIF, Me.btnUgovori_Template, Me.btnExportExcelZamjenska, Me.btnIndikator, Me.btnExportFaktureCloud, Me.btnExportExcelSifraNaziv})
        Me.BarManager1.MaxItemId = 69
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1218, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 670)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1218, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 670)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1218, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 670)
        '
        'btnServisPredracuni
        '
        Me.btnServisPredracuni.Caption = "btnServisPredracuni"
        Me.btnServisPredracuni.Id = 0
        Me.btnServisPredracuni.ImageOptions.Image = CType(resources.GetObject("btnServisPredracuni.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPredracuni.Name = "btnServisPredracuni"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 2
        Me.btnSnimiIzgled.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnServisKreiranjeStornoFakture
        '
        Me.btnServisKreiranjeStornoFakture.Caption = "btnServisKreiranjeStornoFakture"
        Me.btnServisKreiranjeStornoFakture.Id = 3
        Me.btnServisKreiranjeStornoFakture.ImageOptions.Image = CType(resources.GetObject("btnServisKreiranjeStornoFakture.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisKreiranjeStornoFakture.Name = "btnServisKreiranjeStornoFakture"
        '
        'btnDefaultIzgled
        '
        Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
        Me.btnDefaultIzgled.Id = 4
        Me.btnDefaultIzgled.ImageOptions.Image = CType(resources.GetObject("btnDefaultIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 5
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'btnNovaFakturaIzPomocnih
        '
        Me.btnNovaFakturaIzPomocnih.Caption = "btnNovaFakturaIzPomocnih"
        Me.btnNovaFakturaIzPomocnih.Id = 6
        Me.btnNovaFakturaIzPomocnih.Name = "btnNovaFakturaIzPomocnih"
        '
        'btnKopiranjeDokumenata
        '
        Me.btnKopiranjeDokumenata.Caption = "btnKopiranjeDokumenata"
        Me.btnKopiranjeDokumenata.Id = 7
        Me.btnKopiranjeDokumenata.ImageOptions.Image = CType(resources.GetObject("btnKopiranjeDokumenata.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKopiranjeDokumenata.Name = "btnKopiranjeDokumenata"
        '
        'btnNovaFakturaIzServisnihNaloga
        '
        Me.btnNovaFakturaIzServisnihNaloga.Caption = "btnNovaFakturaIzServisnihNaloga"
        Me.btnNovaFakturaIzServisnihNaloga.Id = 8
        Me.btnNovaFakturaIzServisnihNaloga.Name = "btnNovaFakturaIzServisnihNaloga"
        '
        'btnServisiPromjenaPartnera
        '
        Me.btnServisiPromjenaPartnera.Caption = "btnServisiPromjenaPartnera"
        Me.btnServisiPromjenaPartnera.Id = 10
        Me.btnServisiPromjenaPartnera.ImageOptions.Image = CType(resources.GetObject("btnServisiPromjenaPartnera.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiPromjenaPartnera.Name = "btnServisiPromjenaPartnera"
        '
        'btnServisiPromjenaSkladista
        '
        Me.btnServisiPromjenaSkladista.Caption = "btnServisiPromjenaSkladista"
        Me.btnServisiPromjenaSkladista.Id = 11
        Me.btnServisiPromjenaSkladista.ImageOptions.Image = CType(resources.GetObject("btnServisiPromjenaSkladista.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiPromjenaSkladista.Name = "btnServisiPromjenaSkladista"
        '
        'btnExportJedinicneDeklaracije
        '
        Me.btnExportJedinicneDeklaracije.Caption = "btnExportJedinicneDeklaracije"
        Me.btnExportJedinicneDeklaracije.Id = 20
        Me.btnExportJedinicneDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnExportJedinicneDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportJedinicneDeklaracije.Name = "btnExportJedinicneDeklaracije"
        '
        'btnExportKolicinskeDeklaracije
        '
        Me.btnExportKolicinskeDeklaracije.Caption = "btnExportKolicinskeDeklaracije"
        Me.btnExportKolicinskeDeklaracije.Id = 21
        Me.btnExportKolicinskeDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportKolicinskeDeklaracije.Name = "btnExportKolicinskeDeklaracije"
        '
        'btnNovaFakturaizRN
        '
        Me.btnNovaFakturaizRN.Caption = "btnNovaFakturaizRN"
        Me.btnNovaFakturaizRN.Id = 22
        Me.btnNovaFakturaizRN.Name = "btnNovaFakturaizRN"
        '
        'btnExportFakture
        '
        Me.btnExportFakture.Caption = "btnExportFakture"
        Me.btnExportFakture.Id = 24
        Me.btnExportFakture.ImageOptions.Image = CType(resources.GetObject("btnExportFakture.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportFakture.Name = "btnExportFakture"
        '
        'btnKontrolaCijena
        '
        Me.btnKontrolaCijena.Caption = "btnKontrolaCijena"
        Me.btnKontrolaCijena.Id = 26
        Me.btnKontrolaCijena.ImageOptions.Image = CType(resources.GetObject("btnKontrolaCijena.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKontrolaCijena.Name = "btnKontrolaCijena"
        '
        'btnMobilniCitaci
        '
        Me.btnMobilniCitaci.Caption = "btnMobilniCitaci"
        Me.btnMobilniCitaci.Id = 28
        Me.btnMobilniCitaci.ImageOptions.Image = CType(resources.GetObject("btnMobilniCitaci.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMobilniCitaci.Name = "btnMobilniCitaci"
        '
        'btnServisiMobilniCitaci
        '
        Me.btnServisiMobilniCitaci.Caption = "btnServisiMobilniCitaci"
        Me.btnServisiMobilniCitaci.Id = 29
        Me.btnServisiMobilniCitaci.ImageOptions.Image = CType(resources.GetObject("btnServisiMobilniCitaci.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiMobilniCitaci.Name = "btnServisiMobilniCitaci"
        '
        'btnEvviriaUpraviteljKreiranje
        '
        Me.btnEvviriaUpraviteljKreiranje.Caption = "btnEvviriaUpraviteljKreiranje"
        Me.btnEvviriaUpraviteljKreiranje.Id = 31
        Me.btnEvviriaUpraviteljKreiranje.ImageOptions.Image = CType(resources.GetObject("btnEvviriaUpraviteljKreiranje.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEvviriaUpraviteljKreiranje.Name = "btnEvviriaUpraviteljKreiranje"
        '
        'btnEvviriaUpraviteljKreiranjeJedinicno
        '
        Me.btnEvviriaUpraviteljKreiranjeJedinicno.Caption = "btnEvviriaUpraviteljKreiranjeJedinicno"
        Me.btnEvviriaUpraviteljKreiranjeJedinicno.Id = 32
        Me.btnEvviriaUpraviteljKreiranjeJedinicno.ImageOptions.Image = CType(resources.GetObject("btnEvviriaUpraviteljKreiranjeJedinicno.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEvviriaUpraviteljKreiranjeJedinicno.Name = "btnEvviriaUpraviteljKreiranjeJedinicno"
        '
        'btnKopiranjeViseDokumenata
        '
        Me.btnKopiranjeViseDokumenata.Caption = "btnKopiranjeViseDokumenata"
        Me.btnKopiranjeViseDokumenata.Id = 33
        Me.btnKopiranjeViseDokumenata.ImageOptions.Image = CType(resources.GetObject("btnKopiranjeViseDokumenata.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKopiranjeViseDokumenata.Name = "btnKopiranjeViseDokumenata"
        '
        'btnNovaFakturaPomocni
        '
        Me.btnNovaFakturaPomocni.Caption = "btnNovaFakturaPomocni"
        Me.btnNovaFakturaPomocni.Id = 34
        Me.btnNovaFakturaPomocni.Name = "btnNovaFakturaPomocni"
        '
        'btnServisKreiranjeStavkeIzPomDok
        '
        Me.btnServisKreiranjeStavkeIzPomDok.Caption = "btnServisKreiranjeStavkeIzPomDok"
        Me.btnServisKreiranjeStavkeIzPomDok.Id = 35
        Me.btnServisKreiranjeStavkeIzPomDok.ImageOptions.Image = CType(resources.GetObject("btnServisKreiranjeStavkeIzPomDok.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisKreiranjeStavkeIzPomDok.Name = "btnServisKreiranjeStavkeIzPomDok"
        '
        'btnNovaFakturaIzServisaVozila
        '
        Me.btnNovaFakturaIzServisaVozila.Caption = "btnNovaFakturaIzServisaVozila"
        Me.btnNovaFakturaIzServisaVozila.Id = 36
        Me.btnNovaFakturaIzServisaVozila.Name = "btnNovaFakturaIzServisaVozila"
        '
        'btnServisiFakturaZaZavod
        '
        Me.btnServisiFakturaZaZavod.Caption = "btnServisiFakturaZaZavod"
        Me.btnServisiFakturaZaZavod.Id = 37
        Me.btnServisiFakturaZaZavod.ImageOptions.Image = CType(resources.GetObject("btnServisiFakturaZaZavod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiFakturaZaZavod.Name = "btnServisiFakturaZaZavod"
        '
        'btnServisKreiranjeStavkiWizard
        '
        Me.btnServisKreiranjeStavkiWizard.Caption = "btnServisKreiranjeStavkiWizard"
        Me.btnServisKreiranjeStavkiWizard.Id = 38
        Me.btnServisKreiranjeStavkiWizard.ImageOptions.Image = CType(resources.GetObject("btnServisKreiranjeStavkiWizard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisKreiranjeStavkiWizard.Name = "btnServisKreiranjeStavkiWizard"
        '
        'btnExportJedinicneDeklaracijeCSV
        '
        Me.btnExportJedinicneDeklaracijeCSV.Caption = "btnExportJedinicneDeklaracijeCSV"
        Me.btnExportJedinicneDeklaracijeCSV.Id = 39
        Me.btnExportJedinicneDeklaracijeCSV.ImageOptions.Image = CType(resources.GetObject("btnExportJedinicneDeklaracijeCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportJedinicneDeklaracijeCSV.Name = "btnExportJedinicneDeklaracijeCSV"
        '
        'btnExportKolicinskeDeklaracijeCSV
        '
        Me.btnExportKolicinskeDeklaracijeCSV.Caption = "btnExportKolicinskeDeklaracijeCSV"
        Me.btnExportKolicinskeDeklaracijeCSV.Id = 40
        Me.btnExportKolicinskeDeklaracijeCSV.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracijeCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportKolicinskeDeklaracijeCSV.Name = "btnExportKolicinskeDeklaracijeCSV"
        '
        'btnImportFakture
        '
        Me.btnImportFakture.Caption = "btnImportFakture"
        Me.btnImportFakture.Id = 45
        Me.btnImportFakture.ImageOptions.Image = CType(resources.GetObject("btnImportFakture.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportFakture.Name = "btnImportFakture"
        '
        'btnServisIzPrijenosnica
        '
        Me.btnServisIzPrijenosnica.Caption = "btnServisIzPrijenosnica"
        Me.btnServisIzPrijenosnica.Id = 46
        Me.btnServisIzPrijenosnica.ImageOptions.Image = CType(resources.GetObject("btnServisIzPrijenosnica.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisIzPrijenosnica.Name = "btnServisIzPrijenosnica"
        '
        'subMeniExporti
        '
        Me.subMeniExporti.Caption = "subMeniExporti"
        Me.subMeniExporti.Id = 47
        Me.subMeniExporti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportFakture), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportFaktureCloud), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportFakture2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportJedinicneDeklaracije, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportJedinicneDeklaracijeCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracijeCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportExcelSifra, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportExcelSifraNaziv), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportExcelBarCode), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportExcelZamjenska), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportExcelKIF, True)})
        Me.subMeniExporti.Name = "subMeniExporti"
        '
        'btnExportFaktureCloud
        '
        Me.btnExportFaktureCloud.Caption = "btnExportFaktureCloud"
        Me.btnExportFaktureCloud.Id = 67
        Me.btnExportFaktureCloud.Name = "btnExportFaktureCloud"
        '
        'btnExportFakture2
        '
        Me.btnExportFakture2.Caption = "btnExportFakture2"
        Me.btnExportFakture2.Id = 57
        Me.btnExportFakture2.ImageOptions.Image = CType(resources.GetObject("btnExportFakture2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportFakture2.Name = "btnExportFakture2"
        '
        'btnExportExcelSifra
        '
        Me.btnExportExcelSifra.Caption = "btnExportExcelSifra"
        Me.btnExportExcelSifra.Id = 60
        Me.btnExportExcelSifra.ImageOptions.Image = CType(resources.GetObject("btnExportExcelSifra.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportExcelSifra.Name = "btnExportExcelSifra"
        '
        'btnExportExcelSifraNaziv
        '
        Me.btnExportExcelSifraNaziv.Caption = "btnExportExcelSifraNaziv"
        Me.btnExportExcelSifraNaziv.Id = 68
        Me.btnExportExcelSifraNaziv.ImageOptions.Image = CType(resources.GetObject("btnExportExcelSifraNaziv.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportExcelSifraNaziv.Name = "btnExportExcelSifraNaziv"
        '
        'btnExportExcelBarCode
        '
        Me.btnExportExcelBarCode.Caption = "btnExportExcelBarCode"
        Me.btnExportExcelBarCode.Id = 61
        Me.btnExportExcelBarCode.ImageOptions.Image = CType(resources.GetObject("btnExportExcelBarCode.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportExcelBarCode.Name = "btnExportExcelBarCode"
        '
        'btnExportExcelZamjenska
        '
        Me.btnExportExcelZamjenska.Caption = "btnExportExcelZamjenska"
        Me.btnExportExcelZamjenska.Id = 65
        Me.btnExportExcelZamjenska.ImageOptions.Image = CType(resources.GetObject("btnExportExcelZamjenska.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportExcelZamjenska.Name = "btnExportExcelZamjenska"
        '
        'btnExportExcelKIF
        '
        Me.btnExportExcelKIF.Caption = "btnExportExcelKIF"
        Me.btnExportExcelKIF.Id = 63
        Me.btnExportExcelKIF.ImageOptions.Image = CType(resources.GetObject("btnExportExcelKIF.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportExcelKIF.Name = "btnExportExcelKIF"
        '
        'btnSerisizKalkulacija
        '
        Me.btnSerisizKalkulacija.Caption = "btnSerisizKalkulacija"
        Me.btnSerisizKalkulacija.Id = 48
        Me.btnSerisizKalkulacija.ImageOptions.Image = CType(resources.GetObject("btnSerisizKalkulacija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSerisizKalkulacija.Name = "btnSerisizKalkulacija"
        '
        'btnFEFOUnion2
        '
        Me.btnFEFOUnion2.Caption = "btnFEFOUnion2"
        Me.btnFEFOUnion2.Id = 49
        Me.btnFEFOUnion2.ImageOptions.Image = CType(resources.GetObject("btnFEFOUnion2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFEFOUnion2.Name = "btnFEFOUnion2"
        '
        'btnStavkeInvRazlike
        '
        Me.btnStavkeInvRazlike.Caption = "btnStavkeInvRazlike"
        Me.btnStavkeInvRazlike.Id = 50
        Me.btnStavkeInvRazlike.ImageOptions.Image = CType(resources.GetObject("btnStavkeInvRazlike.ImageOptions.Image"), System.Drawing.Image)
        Me.btnStavkeInvRazlike.Name = "btnStavkeInvRazlike"
        '
        'subMenuImporti
        '
        Me.subMenuImporti.Caption = "subMenuImporti"
        Me.subMenuImporti.Id = 51
        Me.subMenuImporti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportFakture), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportZalrario), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel)})
        Me.subMenuImporti.Name = "subMenuImporti"
        '
        'btnImportZalrario
        '
        Me.btnImportZalrario.Caption = "btnImportZalrario"
        Me.btnImportZalrario.Id = 52
        Me.btnImportZalrario.Name = "btnImportZalrario"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import Excel..."
        Me.btnImportExcel.Id = 58
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnBrisiSVETekuceFakture
        '
        Me.btnBrisiSVETekuceFakture.Caption = "btnBrisiSVETekuceFakture"
        Me.btnBrisiSVETekuceFakture.Id = 53
        Me.btnBrisiSVETekuceFakture.ImageOptions.Image = CType(resources.GetObject("btnBrisiSVETekuceFakture.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBrisiSVETekuceFakture.Name = "btnBrisiSVETekuceFakture"
        '
        'btnPromjenaDatuma
        '
        Me.btnPromjenaDatuma.Caption = "btnPromjenaDatuma"
        Me.btnPromjenaDatuma.Id = 55
        Me.btnPromjenaDatuma.ImageOptions.Image = CType(resources.GetObject("btnPromjenaDatuma.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPromjenaDatuma.Name = "btnPromjenaDatuma"
        '
        'btnAutoSizeFrome
        '
        Me.btnAutoSizeFrome.Caption = "btnAutoSizeFrome"
        Me.btnAutoSizeFrome.Id = 56
        Me.btnAutoSizeFrome.ImageOptions.Image = CType(resources.GetObject("btnAutoSizeFrome.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAutoSizeFrome.Name = "btnAutoSizeFrome"
        '
        'btnDodavanjeViseStavki
        '
        Me.btnDodavanjeViseStavki.Caption = "btnDodavanjeViseStavki"
        Me.btnDodavanjeViseStavki.Id = 62
        Me.btnDodavanjeViseStavki.ImageOptions.Image = CType(resources.GetObject("btnDodavanjeViseStavki.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDodavanjeViseStavki.Name = "btnDodavanjeViseStavki"
        '
        'btnIndikator
        '
        Me.btnIndikator.Caption = "Indicator"
        Me.btnIndikator.Id = 66
        Me.btnIndikator.Name = "btnIndikator"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(225, 4)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAutoSizeFrome, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPredracuni, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisKreiranjeStornoFakture), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiranjeDokumenata), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiranjeViseDokumenata), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiPromjenaPartnera), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiPromjenaSkladista), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisKreiranjeStavkeIzPomDok), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisIzPrijenosnica), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSerisizKalkulacija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisKreiranjeStavkiWizard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKontrolaCijena), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiFakturaZaZavod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnStavkeInvRazlike), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiMobilniCitaci), New DevExpress.XtraBars.LinkPersistInfo(Me.subMenuImporti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.subMeniExporti), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEvviriaUpraviteljKreiranje, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEvviriaUpraviteljKreiranjeJedinicno), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFEFOUnion2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBrisiSVETekuceFakture), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPromjenaDatuma), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDodavanjeViseStavki, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIndikator)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 4)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(470, 4)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(580, 4)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.DropDownControl = Me.PopupZaglavlje
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(466, 10)
        Me.btnNovoZaglavlje.MenuManager = Me.BarManager1
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 13
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'PopupZaglavlje
        '
        Me.PopupZaglavlje.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovaFakturaIzPomocnih), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovaFakturaIzServisnihNaloga), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovaFakturaizRN), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovaFakturaPomocni), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovaFakturaIzServisaVozila), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMobilniCitaci, True)})
        Me.PopupZaglavlje.Manager = Me.BarManager1
        Me.PopupZaglavlje.Name = "PopupZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(575, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 9
    End Sub

End Class
