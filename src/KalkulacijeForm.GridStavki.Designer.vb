Imports LineWin.Util
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports System.Drawing
Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KalkulacijeForm))
        Me.cm_SerBrStavke.Image = CType(resources.GetObject("cm_SerBrStavke.Image"), System.Drawing.Image)
        Me.cm_SerBrStavke.Name = "cm_SerBrStavke"
        Me.cm_SerBrStavke.Size = New System.Drawing.Size(204, 26)
        Me.cm_SerBrStavke.Text = "cm_SerBrStavke"
        Me.cm_LokacijeStavke.Image = CType(resources.GetObject("cm_LokacijeStavke.Image"), System.Drawing.Image)
        Me.cm_LokacijeStavke.Name = "cm_LokacijeStavke"
        Me.cm_LokacijeStavke.Size = New System.Drawing.Size(204, 26)
        Me.cm_LokacijeStavke.Text = "cm_LokacijeStavke"
        Me.cm_RokoviStavke.Image = CType(resources.GetObject("cm_RokoviStavke.Image"), System.Drawing.Image)
        Me.cm_RokoviStavke.Name = "cm_RokoviStavke"
        Me.cm_RokoviStavke.Size = New System.Drawing.Size(204, 26)
        Me.cm_RokoviStavke.Text = "cm_RokoviStavke"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_STATUS, Me.colRMS_ULAZ, Me.colRMS_FC, Me.colRMS_ZAVISNI_NIV, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_POPUSTPOS, Me.colRMS_POPUSTV, Me.colRMS_TARIFA, Me.colRMS_POREZ, Me.colRMS_ULAZNV, Me.colART_ZAMJENSKI, Me.colRMS_GARANCIJA, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_FV, Me.colRMS_UNESENIBARKOD, Me.colRMS_ROK, Me.colRMS_POS_DOKTOR, Me.colRMS_DODATNIOPIS})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "ID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 76
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 76
        '
        'colART_JM
        '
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
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Width = 45
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.Caption = "KOLICINA"
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        '
        'colRMS_FC
        '
        Me.colRMS_FC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_FC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_FC.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
        Me.colRMS_FC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_ZAVISNI_NIV
        '
        Me.colRMS_ZAVISNI_NIV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ZAVISNI_NIV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ZAVISNI_NIV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ZAVISNI_NIV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ZAVISNI_NIV.FieldName = "RMS_ZAVISNI_NIV"
        Me.colRMS_ZAVISNI_NIV.Name = "colRMS_ZAVISNI_NIV"
        Me.colRMS_ZAVISNI_NIV.OptionsColumn.AllowEdit = False
        Me.colRMS_ZAVISNI_NIV.OptionsColumn.AllowFocus = False
        Me.colRMS_ZAVISNI_NIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_NC
        '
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
        '
        'colRMS_MARZA
        '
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
        '
        'colRMS_VPC
        '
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
        '
        'colRMS_MPC
        '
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
        '
        'colRMS_POPUSTPOS
        '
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
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTV.Caption = "PoPusT"
        Me.colRMS_POPUSTV.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_POPUSTV", "{0:n2}")})
        Me.colRMS_POPUSTV.Width = 44
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POREZ
        '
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
        '
        'colRMS_ULAZNV
        '
        Me.colRMS_ULAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZNV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZNV.FieldName = "RMS_ULAZNV"
        Me.colRMS_ULAZNV.Name = "colRMS_ULAZNV"
        Me.colRMS_ULAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZNV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZNV", "{0:n2}")})
        Me.colRMS_ULAZNV.Visible = True
        Me.colRMS_ULAZNV.VisibleIndex = 6
        Me.colRMS_ULAZNV.Width = 76
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_GARANCIJA
        '
        Me.colRMS_GARANCIJA.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA.Name = "colRMS_GARANCIJA"
        Me.colRMS_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colRMS_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_FV
        '
        Me.colRMS_FV.AppearanceCell.Options.UseTextOptions = True
        Me.colRMS_FV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_FV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_FV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_FV.DisplayFormat.FormatString = "n2"
        Me.colRMS_FV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FV.FieldName = "RMS_FV"
        Me.colRMS_FV.Name = "colRMS_FV"
        Me.colRMS_FV.OptionsColumn.AllowEdit = False
        Me.colRMS_FV.OptionsColumn.AllowFocus = False
        Me.colRMS_FV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_FV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_FV", "{0:n2}")})
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POS_DOKTOR
        '
        Me.colRMS_POS_DOKTOR.FieldName = "RMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.Name = "colRMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_DOKTOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_DODATNIOPIS
        '
        Me.colRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.Name = "colRMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_DODATNIOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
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
        Me.pnlDole.Location = New System.Drawing.Point(0, 282)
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
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKalkulacijeBarKod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintObrazacKCV_KCM), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKalkulacijaDodatni), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKomisija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPopis), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPrijemniList, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPrijemniBarKod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrijemiListFEFO), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPrijemniListDodani), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPrijemniLokacija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintLabele, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPovratDobavljacu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPovratDobavljacuBarKod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPovratDobavljacu2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintZbirnoPrintanje), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintUlazSpedicija, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintRazduzniList), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintRazduzniListDodatak), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintEvidencijaMaterijala), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintCarinskihTarifaStanje)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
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
        Me.btnNovaStavka.Location = New System.Drawing.Point(471, 4)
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
        'TLV
        '
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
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
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(194, 631)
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
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.GLETenderi)
        Me.pnlZag.Controls.Add(Me.chkNefakturisanaRoba)
        Me.pnlZag.Controls.Add(Me.lbnKUF)
        Me.pnlZag.Controls.Add(Me.lblTender)
        Me.pnlZag.Controls.Add(Me.txtTKM)
        Me.pnlZag.Controls.Add(Me.lblTKM)
        Me.pnlZag.Controls.Add(Me.lblKursInfo)
        Me.pnlZag.Controls.Add(Me.ceZapreminaUkupno)
        Me.pnlZag.Controls.Add(Me.lblZapreminaUkupno)
        Me.pnlZag.Controls.Add(Me.ceMasaUkupno)
        Me.pnlZag.Controls.Add(Me.lblMasaUkupno)
        Me.pnlZag.Controls.Add(Me.btnNoviZavisni)
        Me.pnlZag.Controls.Add(Me.rgVrstaUnosa)
        Me.pnlZag.Controls.Add(Me.lblUpozorenje)
        Me.pnlZag.Controls.Add(Me.ceNetoFaktVrijednost)
        Me.pnlZag.Controls.Add(Me.lblNetoFaktVrijednost)
        Me.pnlZag.Controls.Add(Me.ceNetoFaktVrijednostEUR)
        Me.pnlZag.Controls.Add(Me.lblNetoFaktVrijednostEUR)
        Me.pnlZag.Controls.Add(Me.cePDVNE)
        Me.pnlZag.Controls.Add(Me.lblPDVNE)
        Me.pnlZag.Controls.Add(Me.cePDVDA)
        Me.pnlZag.Controls.Add(Me.lblPDVDA)
        Me.pnlZag.Controls.Add(Me.lbnKontoUlazniPDV)
        Me.pnlZag.Controls.Add(Me.txtKontoUlazniPDV)
        Me.pnlZag.Controls.Add(Me.lblKontoUlazniPDV)
        Me.pnlZag.Controls.Add(Me.LookUpValuta)
        Me.pnlZag.Controls.Add(Me.GCZavTroskovi)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.ceStatVrijednostIzvoza)
        Me.pnlZag.Controls.Add(Me.lblStatVrijednostUvoza)
        Me.pnlZag.Controls.Add(Me.deDatumFaktura)
        Me.pnlZag.Controls.Add(Me.lblDatumFaktura)
        Me.pnlZag.Controls.Add(Me.txtFakturaDobav)
        Me.pnlZag.Controls.Add(Me.lblFakturaDobav)
        Me.pnlZag.Controls.Add(Me.lblValuta)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.deDPO)
        Me.pnlZag.Controls.Add(Me.txtDpoDani)
        Me.pnlZag.Controls.Add(Me.lblDPO)
        Me.pnlZag.Controls.Add(Me.lbnKontoPar)
        Me.pnlZag.Controls.Add(Me.txtKontoPar)
        Me.pnlZag.Controls.Add(Me.lblKontoPar)
        Me.pnlZag.Controls.Add(Me.lbnDobavljac)
        Me.pnlZag.Controls.Add(Me.txtDobavljac)
        Me.pnlZag.Controls.Add(Me.lblDobavljac)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(920, 22)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(1079, 558)
        Me.pnlZag.TabIndex = 15
        Me.pnlZag.Visible = False
        '
        'GLETenderi
        '
        Me.GLETenderi.EnterMoveNextControl = True
        Me.GLETenderi.Location = New System.Drawing.Point(494, 141)
        Me.GLETenderi.Name = "GLETenderi"
        Me.GLETenderi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GLETenderi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GLETenderi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.GLETenderi.Properties.NullText = ""
        Me.GLETenderi.Properties.PopupFormSize = New System.Drawing.Size(450, 300)
        Me.GLETenderi.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLETenderi.Size = New System.Drawing.Size(266, 20)
        Me.GLETenderi.TabIndex = 13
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
        Me.colUgovorDatum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        'chkNefakturisanaRoba
        '
        Me.chkNefakturisanaRoba.EnterMoveNextControl = True
        Me.chkNefakturisanaRoba.Location = New System.Drawing.Point(154, 40)
        Me.chkNefakturisanaRoba.MenuManager = Me.BarManager1
        Me.chkNefakturisanaRoba.Name = "chkNefakturisanaRoba"
        Me.chkNefakturisanaRoba.Properties.Caption = "chkNefakturisanaRoba"
        Me.chkNefakturisanaRoba.Size = New System.Drawing.Size(326, 20)
        Me.chkNefakturisanaRoba.TabIndex = 0
        '
        'lbnKUF
        '
        Me.lbnKUF.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKUF.Appearance.Options.UseFont = True
        Me.lbnKUF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKUF.Location = New System.Drawing.Point(703, 75)
        Me.lbnKUF.Name = "lbnKUF"
        Me.lbnKUF.Size = New System.Drawing.Size(33, 13)
        Me.lbnKUF.TabIndex = 58
        Me.lbnKUF.Text = "lbnKUF"
        '
        'lblTender
        '
        Me.lblTender.Location = New System.Drawing.Point(341, 144)
        Me.lblTender.Name = "lblTender"
        Me.lblTender.Size = New System.Drawing.Size(44, 13)
        Me.lblTender.TabIndex = 12
        Me.lblTender.Text = "lblTender"
        '
        'txtTKM
        '
        Me.txtTKM.EnterMoveNextControl = True
        Me.txtTKM.Location = New System.Drawing.Point(156, 219)
        Me.txtTKM.Name = "txtTKM"
        Me.txtTKM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTKM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTKM.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTKM.Properties.MaxLength = 10
        Me.txtTKM.Size = New System.Drawing.Size(159, 20)
        Me.txtTKM.TabIndex = 22
        Me.txtTKM.TabStop = False
        '
        'lblTKM
        '
        Me.lblTKM.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTKM.Appearance.Options.UseFont = True
        Me.lblTKM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTKM.Location = New System.Drawing.Point(13, 222)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Size = New System.Drawing.Size(30, 13)
        Me.lblTKM.TabIndex = 22
        Me.lblTKM.Text = "lblTKM"
        '
        'lblKursInfo
        '
        Me.lblKursInfo.Location = New System.Drawing.Point(341, 408)
        Me.lblKursInfo.Name = "lblKursInfo"
        Me.lblKursInfo.Size = New System.Drawing.Size(51, 13)
        Me.lblKursInfo.TabIndex = 57
        Me.lblKursInfo.Text = "lblKursInfo"
        Me.lblKursInfo.Visible = False
        '
        'ceZapreminaUkupno
        '
        Me.ceZapreminaUkupno.EnterMoveNextControl = True
        Me.ceZapreminaUkupno.Location = New System.Drawing.Point(494, 379)
        Me.ceZapreminaUkupno.Name = "ceZapreminaUkupno"
        Me.ceZapreminaUkupno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceZapreminaUkupno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceZapreminaUkupno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceZapreminaUkupno.Properties.DisplayFormat.FormatString = "n2"
        Me.ceZapreminaUkupno.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZapreminaUkupno.Properties.EditFormat.FormatString = "n2"
        Me.ceZapreminaUkupno.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZapreminaUkupno.Properties.Mask.EditMask = "n2"
        Me.ceZapreminaUkupno.Properties.Precision = 2
        Me.ceZapreminaUkupno.Size = New System.Drawing.Size(159, 20)
        Me.ceZapreminaUkupno.TabIndex = 40
        '
        'lblZapreminaUkupno
        '
        Me.lblZapreminaUkupno.Location = New System.Drawing.Point(341, 382)
        Me.lblZapreminaUkupno.Name = "lblZapreminaUkupno"
        Me.lblZapreminaUkupno.Size = New System.Drawing.Size(96, 13)
        Me.lblZapreminaUkupno.TabIndex = 39
        Me.lblZapreminaUkupno.Text = "lblZapreminaUkupno"
        '
        'ceMasaUkupno
        '
        Me.ceMasaUkupno.EnterMoveNextControl = True
        Me.ceMasaUkupno.Location = New System.Drawing.Point(494, 353)
        Me.ceMasaUkupno.Name = "ceMasaUkupno"
        Me.ceMasaUkupno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMasaUkupno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMasaUkupno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceMasaUkupno.Properties.DisplayFormat.FormatString = "n5"
        Me.ceMasaUkupno.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMasaUkupno.Properties.EditFormat.FormatString = "n5"
        Me.ceMasaUkupno.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMasaUkupno.Properties.Mask.EditMask = "n5"
        Me.ceMasaUkupno.Properties.Precision = 5
        Me.ceMasaUkupno.Size = New System.Drawing.Size(159, 20)
        Me.ceMasaUkupno.TabIndex = 38
        '
        'lblMasaUkupno
        '
        Me.lblMasaUkupno.Location = New System.Drawing.Point(341, 356)
        Me.lblMasaUkupno.Name = "lblMasaUkupno"
        Me.lblMasaUkupno.Size = New System.Drawing.Size(71, 13)
        Me.lblMasaUkupno.TabIndex = 37
        Me.lblMasaUkupno.Text = "lblMasaUkupno"
        '
        'btnNoviZavisni
        '
        Me.btnNoviZavisni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNoviZavisni.Location = New System.Drawing.Point(13, 517)
        Me.btnNoviZavisni.Name = "btnNoviZavisni"
        Me.btnNoviZavisni.Size = New System.Drawing.Size(25, 21)
        Me.btnNoviZavisni.TabIndex = 44
        Me.btnNoviZavisni.TabStop = False
        Me.btnNoviZavisni.Text = "..."
        Me.btnNoviZavisni.Visible = False
        '
        'rgVrstaUnosa
        '
        Me.rgVrstaUnosa.EditValue = CType(0, Short)
        Me.rgVrstaUnosa.EnterMoveNextControl = True
        Me.rgVrstaUnosa.Location = New System.Drawing.Point(156, 5)
        Me.rgVrstaUnosa.Name = "rgVrstaUnosa"
        Me.rgVrstaUnosa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaUnosa.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaUnosa.Properties.Columns = 3
        Me.rgVrstaUnosa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "jednostavNI"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "prosireNi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "uvoZ")})
        Me.rgVrstaUnosa.Size = New System.Drawing.Size(497, 33)
        Me.rgVrstaUnosa.TabIndex = 0
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.Appearance.Options.UseTextOptions = True
        Me.lblUpozorenje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenje.Location = New System.Drawing.Point(59, 517)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(794, 33)
        Me.lblUpozorenje.TabIndex = 47
        Me.lblUpozorenje.Text = "lblUpozorenje"
        '
        'ceNetoFaktVrijednost
        '
        Me.ceNetoFaktVrijednost.EnterMoveNextControl = True
        Me.ceNetoFaktVrijednost.Location = New System.Drawing.Point(156, 405)
        Me.ceNetoFaktVrijednost.Name = "ceNetoFaktVrijednost"
        Me.ceNetoFaktVrijednost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNetoFaktVrijednost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNetoFaktVrijednost.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceNetoFaktVrijednost.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceNetoFaktVrijednost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceNetoFaktVrijednost.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNetoFaktVrijednost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNetoFaktVrijednost.Properties.EditFormat.FormatString = "n2"
        Me.ceNetoFaktVrijednost.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNetoFaktVrijednost.Properties.Mask.EditMask = "n2"
        Me.ceNetoFaktVrijednost.Properties.Precision = 2
        Me.ceNetoFaktVrijednost.Properties.ReadOnly = True
        Me.ceNetoFaktVrijednost.Size = New System.Drawing.Size(159, 20)
        Me.ceNetoFaktVrijednost.TabIndex = 36
        Me.ceNetoFaktVrijednost.TabStop = False
        Me.ceNetoFaktVrijednost.Visible = False
        '
        'lblNetoFaktVrijednost
        '
        Me.lblNetoFaktVrijednost.Location = New System.Drawing.Point(13, 408)
        Me.lblNetoFaktVrijednost.Name = "lblNetoFaktVrijednost"
        Me.lblNetoFaktVrijednost.Size = New System.Drawing.Size(102, 13)
        Me.lblNetoFaktVrijednost.TabIndex = 35
        Me.lblNetoFaktVrijednost.Text = "lblNetoFaktVrijednost"
        Me.lblNetoFaktVrijednost.Visible = False
        '
        'ceNetoFaktVrijednostEUR
        '
        Me.ceNetoFaktVrijednostEUR.EnterMoveNextControl = True
        Me.ceNetoFaktVrijednostEUR.Location = New System.Drawing.Point(156, 353)
        Me.ceNetoFaktVrijednostEUR.Name = "ceNetoFaktVrijednostEUR"
        Me.ceNetoFaktVrijednostEUR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNetoFaktVrijednostEUR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNetoFaktVrijednostEUR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceNetoFaktVrijednostEUR.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNetoFaktVrijednostEUR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNetoFaktVrijednostEUR.Properties.EditFormat.FormatString = "n2"
        Me.ceNetoFaktVrijednostEUR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNetoFaktVrijednostEUR.Properties.Mask.EditMask = "n2"
        Me.ceNetoFaktVrijednostEUR.Properties.Precision = 2
        Me.ceNetoFaktVrijednostEUR.Size = New System.Drawing.Size(159, 20)
        Me.ceNetoFaktVrijednostEUR.TabIndex = 32
        '
        'lblNetoFaktVrijednostEUR
        '
        Me.lblNetoFaktVrijednostEUR.Location = New System.Drawing.Point(13, 356)
        Me.lblNetoFaktVrijednostEUR.Name = "lblNetoFaktVrijednostEUR"
        Me.lblNetoFaktVrijednostEUR.Size = New System.Drawing.Size(122, 13)
        Me.lblNetoFaktVrijednostEUR.TabIndex = 31
        Me.lblNetoFaktVrijednostEUR.Text = "lblNetoFaktVrijednostEUR"
        '
        'cePDVNE
        '
        Me.cePDVNE.EnterMoveNextControl = True
        Me.cePDVNE.Location = New System.Drawing.Point(494, 271)
        Me.cePDVNE.Name = "cePDVNE"
        Me.cePDVNE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDVNE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDVNE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cePDVNE.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDVNE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVNE.Properties.EditFormat.FormatString = "n2"
        Me.cePDVNE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVNE.Properties.Mask.EditMask = "n2"
        Me.cePDVNE.Properties.Precision = 2
        Me.cePDVNE.Size = New System.Drawing.Size(159, 20)
        Me.cePDVNE.TabIndex = 28
        '
        'lblPDVNE
        '
        Me.lblPDVNE.Location = New System.Drawing.Point(341, 274)
        Me.lblPDVNE.Name = "lblPDVNE"
        Me.lblPDVNE.Size = New System.Drawing.Size(42, 13)
        Me.lblPDVNE.TabIndex = 27
        Me.lblPDVNE.Text = "lblPDVNE"
        '
        'cePDVDA
        '
        Me.cePDVDA.EnterMoveNextControl = True
    End Sub

End Class
