Partial Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureSchedule))
        Me.lblPorez2.Location = New System.Drawing.Point(166, 120)
        Me.lblPorez2.Name = "lblPorez2"
        Me.lblPorez2.Size = New System.Drawing.Size(54, 24)
        Me.lblPorez2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.lblPorez2.TextSize = New System.Drawing.Size(0, 0)
        Me.lblPorez2.TextVisible = False
        '
        'lblPorez3
        '
        Me.lblPorez3.Control = Me.txtPorez
        Me.lblPorez3.CustomizationFormText = "lblPorez3"
        Me.lblPorez3.Location = New System.Drawing.Point(220, 120)
        Me.lblPorez3.Name = "lblPorez3"
        Me.lblPorez3.Size = New System.Drawing.Size(180, 24)
        Me.lblPorez3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.lblPorez3.TextSize = New System.Drawing.Size(0, 0)
        Me.lblPorez3.TextVisible = False
        '
        'lblMPC
        '
        Me.lblMPC.Control = Me.ceMPC
        Me.lblMPC.CustomizationFormText = "LayoutControlItem4"
        Me.lblMPC.Location = New System.Drawing.Point(0, 144)
        Me.lblMPC.MaxSize = New System.Drawing.Size(0, 40)
        Me.lblMPC.MinSize = New System.Drawing.Size(220, 24)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Size = New System.Drawing.Size(220, 24)
        Me.lblMPC.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblMPC.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblPopustPos
        '
        Me.lblPopustPos.Control = Me.cePopustPos
        Me.lblPopustPos.CustomizationFormText = "lblPopustPos"
        Me.lblPopustPos.Location = New System.Drawing.Point(0, 168)
        Me.lblPopustPos.MaxSize = New System.Drawing.Size(0, 24)
        Me.lblPopustPos.MinSize = New System.Drawing.Size(171, 24)
        Me.lblPopustPos.Name = "lblPopustPos"
        Me.lblPopustPos.Size = New System.Drawing.Size(220, 26)
        Me.lblPopustPos.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblPopustPos.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblPopustIznos
        '
        Me.lblPopustIznos.Control = Me.cePopust
        Me.lblPopustIznos.CustomizationFormText = "lblPopustIznos"
        Me.lblPopustIznos.Location = New System.Drawing.Point(266, 168)
        Me.lblPopustIznos.Name = "lblPopustIznos"
        Me.lblPopustIznos.Size = New System.Drawing.Size(134, 26)
        Me.lblPopustIznos.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblPopustIznos.TextSize = New System.Drawing.Size(0, 0)
        Me.lblPopustIznos.TextToControlDistance = 0
        Me.lblPopustIznos.TextVisible = False
        '
        'btnPopustOpisLabla
        '
        Me.btnPopustOpisLabla.Control = Me.btnPopustOpis
        Me.btnPopustOpisLabla.CustomizationFormText = "btnPopustOpisLabla"
        Me.btnPopustOpisLabla.Location = New System.Drawing.Point(220, 168)
        Me.btnPopustOpisLabla.MaxSize = New System.Drawing.Size(46, 26)
        Me.btnPopustOpisLabla.MinSize = New System.Drawing.Size(46, 26)
        Me.btnPopustOpisLabla.Name = "btnPopustOpisLabla"
        Me.btnPopustOpisLabla.Size = New System.Drawing.Size(46, 26)
        Me.btnPopustOpisLabla.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.btnPopustOpisLabla.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.btnPopustOpisLabla.TextSize = New System.Drawing.Size(0, 0)
        Me.btnPopustOpisLabla.TextToControlDistance = 0
        Me.btnPopustOpisLabla.TextVisible = False
        '
        'lblPopustRacunica
        '
        Me.lblPopustRacunica.Control = Me.txtPopustRacunica
        Me.lblPopustRacunica.CustomizationFormText = "lblPopustRacunica"
        Me.lblPopustRacunica.Location = New System.Drawing.Point(0, 194)
        Me.lblPopustRacunica.Name = "lblPopustRacunica"
        Me.lblPopustRacunica.Size = New System.Drawing.Size(400, 24)
        Me.lblPopustRacunica.Text = "lblPopustRacunicab"
        Me.lblPopustRacunica.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblPopustOpis
        '
        Me.lblPopustOpis.Control = Me.txtPopustOpis
        Me.lblPopustOpis.CustomizationFormText = "lblPopustOpis"
        Me.lblPopustOpis.Location = New System.Drawing.Point(0, 218)
        Me.lblPopustOpis.Name = "lblPopustOpis"
        Me.lblPopustOpis.Size = New System.Drawing.Size(400, 24)
        Me.lblPopustOpis.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblSerijskiBrojevi
        '
        Me.lblSerijskiBrojevi.Control = Me.txtSerBr
        Me.lblSerijskiBrojevi.CustomizationFormText = "lblSerBr"
        Me.lblSerijskiBrojevi.Location = New System.Drawing.Point(0, 266)
        Me.lblSerijskiBrojevi.Name = "lblSerijskiBrojevi"
        Me.lblSerijskiBrojevi.Size = New System.Drawing.Size(400, 24)
        Me.lblSerijskiBrojevi.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblGarancija
        '
        Me.lblGarancija.Control = Me.txtGarancija
        Me.lblGarancija.CustomizationFormText = "lblGarancija"
        Me.lblGarancija.Location = New System.Drawing.Point(0, 290)
        Me.lblGarancija.Name = "lblGarancija"
        Me.lblGarancija.Size = New System.Drawing.Size(400, 24)
        Me.lblGarancija.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblDodatniOpis
        '
        Me.lblDodatniOpis.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lblDodatniOpis.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDodatniOpis.Control = Me.txtDodatniOpis
        Me.lblDodatniOpis.CustomizationFormText = "lblDodatniOpis"
        Me.lblDodatniOpis.Location = New System.Drawing.Point(0, 338)
        Me.lblDodatniOpis.Name = "lblDodatniOpis"
        Me.lblDodatniOpis.Size = New System.Drawing.Size(400, 64)
        Me.lblDodatniOpis.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblRokTrajanja
        '
        Me.lblRokTrajanja.Control = Me.deRokTrajanja
        Me.lblRokTrajanja.CustomizationFormText = "lblRokTrajanja"
        Me.lblRokTrajanja.Location = New System.Drawing.Point(0, 314)
        Me.lblRokTrajanja.Name = "lblRokTrajanja"
        Me.lblRokTrajanja.Size = New System.Drawing.Size(158, 24)
        Me.lblRokTrajanja.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblRokIsporuke
        '
        Me.lblRokIsporuke.Control = Me.txtRokIsporuke
        Me.lblRokIsporuke.CustomizationFormText = "lblRokIsporuke"
        Me.lblRokIsporuke.Location = New System.Drawing.Point(158, 314)
        Me.lblRokIsporuke.Name = "lblRokIsporuke"
        Me.lblRokIsporuke.Size = New System.Drawing.Size(242, 24)
        Me.lblRokIsporuke.TextSize = New System.Drawing.Size(92, 13)
        '
        'chkKolicinalbl
        '
        Me.chkKolicinalbl.Control = Me.chkKolicina
        Me.chkKolicinalbl.CustomizationFormText = "chkKolicinalbl"
        Me.chkKolicinalbl.Location = New System.Drawing.Point(378, 24)
        Me.chkKolicinalbl.Name = "chkKolicinalbl"
        Me.chkKolicinalbl.Size = New System.Drawing.Size(22, 24)
        Me.chkKolicinalbl.TextSize = New System.Drawing.Size(0, 0)
        Me.chkKolicinalbl.TextVisible = False
        '
        'lblVPCPopust
        '
        Me.lblVPCPopust.Control = Me.ceVPCPopust
        Me.lblVPCPopust.CustomizationFormText = "lblCijenaBezPDVaPopust"
        Me.lblVPCPopust.Location = New System.Drawing.Point(220, 96)
        Me.lblVPCPopust.Name = "lblVPCPopust"
        Me.lblVPCPopust.Size = New System.Drawing.Size(180, 24)
        Me.lblVPCPopust.TextSize = New System.Drawing.Size(0, 0)
        Me.lblVPCPopust.TextVisible = False
        '
        'lblMPCPopust
        '
        Me.lblMPCPopust.Control = Me.ceMPCPopust
        Me.lblMPCPopust.CustomizationFormText = "lblCijnenaSaPDVPopust"
        Me.lblMPCPopust.Location = New System.Drawing.Point(220, 144)
        Me.lblMPCPopust.Name = "lblMPCPopust"
        Me.lblMPCPopust.Size = New System.Drawing.Size(180, 24)
        Me.lblMPCPopust.TextSize = New System.Drawing.Size(0, 0)
        Me.lblMPCPopust.TextVisible = False
        '
        'lblIznosBez
        '
        Me.lblIznosBez.Control = Me.ceIznosBez
        Me.lblIznosBez.CustomizationFormText = "lblIznosBez"
        Me.lblIznosBez.Location = New System.Drawing.Point(0, 242)
        Me.lblIznosBez.Name = "lblIznosBez"
        Me.lblIznosBez.Size = New System.Drawing.Size(220, 24)
        Me.lblIznosBez.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblTarifa
        '
        Me.lblTarifa.Control = Me.LookUpTarifa
        Me.lblTarifa.CustomizationFormText = "lblTarifa"
        Me.lblTarifa.Location = New System.Drawing.Point(0, 120)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(166, 24)
        Me.lblTarifa.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblIznos
        '
        Me.lblIznos.Control = Me.ceIznos
        Me.lblIznos.CustomizationFormText = "lblIznos"
        Me.lblIznos.Location = New System.Drawing.Point(220, 242)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(180, 24)
        Me.lblIznos.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.lblIznos.TextSize = New System.Drawing.Size(0, 0)
        Me.lblIznos.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(400, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(11, 435)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'ZadnjaDonjaEmptyLinija
        '
        Me.ZadnjaDonjaEmptyLinija.AllowHotTrack = False
        Me.ZadnjaDonjaEmptyLinija.CustomizationFormText = "ZadnjaDonjaEmptyLinija"
        Me.ZadnjaDonjaEmptyLinija.Location = New System.Drawing.Point(0, 402)
        Me.ZadnjaDonjaEmptyLinija.Name = "ZadnjaDonjaEmptyLinija"
        Me.ZadnjaDonjaEmptyLinija.Size = New System.Drawing.Size(400, 33)
        Me.ZadnjaDonjaEmptyLinija.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblMarzaPosPopust
        '
        Me.lblMarzaPosPopust.Control = Me.ceMarzaPosPopust
        Me.lblMarzaPosPopust.CustomizationFormText = "lblMarzaPosPopust"
        Me.lblMarzaPosPopust.Location = New System.Drawing.Point(193, 72)
        Me.lblMarzaPosPopust.Name = "lblMarzaPosPopust"
        Me.lblMarzaPosPopust.Size = New System.Drawing.Size(105, 24)
        Me.lblMarzaPosPopust.TextSize = New System.Drawing.Size(0, 0)
        Me.lblMarzaPosPopust.TextVisible = False
        '
        'lbnKataloski
        '
        Me.lbnKataloski.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnKataloski.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKataloski.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnKataloski.Appearance.Options.UseBackColor = True
        Me.lbnKataloski.Appearance.Options.UseFont = True
        Me.lbnKataloski.Appearance.Options.UseForeColor = True
        Me.lbnKataloski.Appearance.Options.UseTextOptions = True
        Me.lbnKataloski.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnKataloski.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKataloski.Location = New System.Drawing.Point(0, 140)
        Me.lbnKataloski.Name = "lbnKataloski"
        Me.lbnKataloski.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnKataloski.Size = New System.Drawing.Size(144, 22)
        Me.lbnKataloski.TabIndex = 57
        Me.lbnKataloski.Text = "lbnKataloski"
        '
        'GCSta2
        '
        Me.GCSta2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta2.Location = New System.Drawing.Point(0, 0)
        Me.GCSta2.MainView = Me.GVSta2
        Me.GCSta2.Name = "GCSta2"
        Me.GCSta2.Size = New System.Drawing.Size(1096, 140)
        Me.GCSta2.TabIndex = 56
        Me.GCSta2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta2})
        '
        'GVSta2
        '
        Me.GVSta2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID2, Me.colRMS_SIFRA2, Me.colART_KATBR2, Me.colART_NAZIV2, Me.colART_JM2, Me.colART_GRUPA2, Me.colRMS_IZLAZ2, Me.colRMS_NC2, Me.colRMS_MARZA2, Me.colRMS_VPC2, Me.colRMS_MPC2, Me.colRMS_POPUSTPOS2, Me.colRMS_POPUSTV2, Me.colRMS_POPUSTRACUNICA2, Me.colRMS_POPUSTOPIS2, Me.colRMS_POREZ2, Me.colRMS_IZLAZVPV2, Me.colRMS_IZLAZMPV2, Me.colVS2, Me.colRMS_ROK2, Me.colAGP_NAZIV2, Me.colRMS_TARIFA2, Me.colRMS_GARANCIJA2, Me.colART_POS_PLUKASE2, Me.colCUSTOMSUMMPV2, Me.colART_ZAMJENSKI2, Me.colART_PROIZVID2, Me.colRaspolozivostStavke2, Me.colRMS_UNESENIBARKOD2, Me.colRMS_IZLAZNV2})
        Me.GVSta2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta2.GridControl = Me.GCSta2
        Me.GVSta2.Name = "GVSta2"
        Me.GVSta2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
        Me.GVSta2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
        Me.GVSta2.OptionsBehavior.AutoPopulateColumns = False
        Me.GVSta2.OptionsBehavior.Editable = False
        Me.GVSta2.OptionsBehavior.ReadOnly = True
        Me.GVSta2.OptionsCustomization.AllowColumnMoving = False
        Me.GVSta2.OptionsCustomization.AllowColumnResizing = False
        Me.GVSta2.OptionsCustomization.AllowFilter = False
        Me.GVSta2.OptionsCustomization.AllowGroup = False
        Me.GVSta2.OptionsCustomization.AllowQuickHideColumns = False
        Me.GVSta2.OptionsCustomization.AllowSort = False
        Me.GVSta2.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GVSta2.OptionsFilter.AllowFilterEditor = False
        Me.GVSta2.OptionsFilter.AllowMRUFilterList = False
        Me.GVSta2.OptionsMenu.EnableColumnMenu = False
        Me.GVSta2.OptionsMenu.EnableFooterMenu = False
        Me.GVSta2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GVSta2.OptionsNavigation.UseTabKey = False
        Me.GVSta2.OptionsView.ShowGroupPanel = False
        Me.GVSta2.OptionsView.ShowIndicator = False
        '
        'colRMS_ID2
        '
        Me.colRMS_ID2.Caption = "STAID"
        Me.colRMS_ID2.FieldName = "RMS_ID"
        Me.colRMS_ID2.Name = "colRMS_ID2"
        Me.colRMS_ID2.OptionsColumn.AllowEdit = False
        Me.colRMS_ID2.OptionsColumn.AllowFocus = False
        Me.colRMS_ID2.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_ID2.Visible = True
        Me.colRMS_ID2.VisibleIndex = 0
        Me.colRMS_ID2.Width = 31
        '
        'colRMS_SIFRA2
        '
        Me.colRMS_SIFRA2.Caption = "SIFRA"
        Me.colRMS_SIFRA2.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA2.Name = "colRMS_SIFRA2"
        Me.colRMS_SIFRA2.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA2.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA2.Visible = True
        Me.colRMS_SIFRA2.VisibleIndex = 1
        Me.colRMS_SIFRA2.Width = 31
        '
        'colART_KATBR2
        '
        Me.colART_KATBR2.Caption = "KATBR"
        Me.colART_KATBR2.FieldName = "ART_KATBR"
        Me.colART_KATBR2.Name = "colART_KATBR2"
        Me.colART_KATBR2.OptionsColumn.AllowEdit = False
        Me.colART_KATBR2.OptionsColumn.AllowFocus = False
        Me.colART_KATBR2.Visible = True
        Me.colART_KATBR2.VisibleIndex = 2
        Me.colART_KATBR2.Width = 31
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.Caption = "NAZIV"
        Me.colART_NAZIV2.FieldName = "ART_NAZIV"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 3
        Me.colART_NAZIV2.Width = 31
        '
        'colART_JM2
        '
        Me.colART_JM2.Caption = "JM"
        Me.colART_JM2.FieldName = "ART_JM"
        Me.colART_JM2.Name = "colART_JM2"
        Me.colART_JM2.OptionsColumn.AllowEdit = False
        Me.colART_JM2.OptionsColumn.AllowFocus = False
        Me.colART_JM2.OptionsColumn.FixedWidth = True
        Me.colART_JM2.Visible = True
        Me.colART_JM2.VisibleIndex = 4
        Me.colART_JM2.Width = 50
        '
        'colART_GRUPA2
        '
        Me.colART_GRUPA2.Caption = "GRUPA"
        Me.colART_GRUPA2.FieldName = "ART_GRUPA"
        Me.colART_GRUPA2.Name = "colART_GRUPA2"
        Me.colART_GRUPA2.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA2.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA2.Visible = True
        Me.colART_GRUPA2.VisibleIndex = 5
        Me.colART_GRUPA2.Width = 41
        '
        'colRMS_IZLAZ2
        '
        Me.colRMS_IZLAZ2.Caption = "KOLICINA"
        Me.colRMS_IZLAZ2.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ2.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ2.Name = "colRMS_IZLAZ2"
        Me.colRMS_IZLAZ2.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ2.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ2.Visible = True
        Me.colRMS_IZLAZ2.VisibleIndex = 6
        Me.colRMS_IZLAZ2.Width = 29
        '
        'colRMS_NC2
        '
        Me.colRMS_NC2.Caption = "NC"
        Me.colRMS_NC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC2.FieldName = "RMS_NC"
        Me.colRMS_NC2.Name = "colRMS_NC2"
        Me.colRMS_NC2.OptionsColumn.AllowEdit = False
        Me.colRMS_NC2.OptionsColumn.AllowFocus = False
        Me.colRMS_NC2.Visible = True
        Me.colRMS_NC2.VisibleIndex = 7
        Me.colRMS_NC2.Width = 29
        '
        'colRMS_MARZA2
        '
        Me.colRMS_MARZA2.Caption = "MARZA"
        Me.colRMS_MARZA2.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA2.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA2.Name = "colRMS_MARZA2"
        Me.colRMS_MARZA2.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA2.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA2.Visible = True
        Me.colRMS_MARZA2.VisibleIndex = 8
        Me.colRMS_MARZA2.Width = 29
        '
        'colRMS_VPC2
        '
        Me.colRMS_VPC2.Caption = "CIJENABEZ"
        Me.colRMS_VPC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC2.FieldName = "RMS_VPC"
        Me.colRMS_VPC2.Name = "colRMS_VPC2"
        Me.colRMS_VPC2.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC2.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC2.Visible = True
        Me.colRMS_VPC2.VisibleIndex = 9
        Me.colRMS_VPC2.Width = 29
        '
        'colRMS_MPC2
        '
        Me.colRMS_MPC2.Caption = "CIJENASA"
        Me.colRMS_MPC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC2.FieldName = "RMS_MPC"
        Me.colRMS_MPC2.Name = "colRMS_MPC2"
        Me.colRMS_MPC2.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC2.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC2.Visible = True
        Me.colRMS_MPC2.VisibleIndex = 10
        Me.colRMS_MPC2.Width = 29
        '
        'colRMS_POPUSTPOS2
        '
        Me.colRMS_POPUSTPOS2.Caption = "POPUSTPOS"
        Me.colRMS_POPUSTPOS2.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS2.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS2.Name = "colRMS_POPUSTPOS2"
        Me.colRMS_POPUSTPOS2.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS2.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS2.Visible = True
        Me.colRMS_POPUSTPOS2.VisibleIndex = 11
        Me.colRMS_POPUSTPOS2.Width = 29
        '
        'colRMS_POPUSTV2
        '
        Me.colRMS_POPUSTV2.Caption = "POPUST"
        Me.colRMS_POPUSTV2.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV2.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV2.Name = "colRMS_POPUSTV2"
        Me.colRMS_POPUSTV2.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV2.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV2.Visible = True
        Me.colRMS_POPUSTV2.VisibleIndex = 12
        Me.colRMS_POPUSTV2.Width = 29
        '
        'colRMS_POPUSTRACUNICA2
        '
        Me.colRMS_POPUSTRACUNICA2.Caption = "POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA2.FieldName = "RMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA2.Name = "colRMS_POPUSTRACUNICA2"
        Me.colRMS_POPUSTRACUNICA2.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTRACUNICA2.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTRACUNICA2.Visible = True
        Me.colRMS_POPUSTRACUNICA2.VisibleIndex = 13
        Me.colRMS_POPUSTRACUNICA2.Width = 29
        '
        'colRMS_POPUSTOPIS2
        '
        Me.colRMS_POPUSTOPIS2.Caption = "POPUSTOPIS"
        Me.colRMS_POPUSTOPIS2.FieldName = "RMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS2.Name = "colRMS_POPUSTOPIS2"
        Me.colRMS_POPUSTOPIS2.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTOPIS2.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTOPIS2.Visible = True
        Me.colRMS_POPUSTOPIS2.VisibleIndex = 14
        Me.colRMS_POPUSTOPIS2.Width = 29
        '
        'colRMS_POREZ2
        '
        Me.colRMS_POREZ2.Caption = "POREZ"
        Me.colRMS_POREZ2.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ2.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ2.Name = "colRMS_POREZ2"
        Me.colRMS_POREZ2.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ2.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ2.Visible = True
        Me.colRMS_POREZ2.VisibleIndex = 15
        Me.colRMS_POREZ2.Width = 29
        '
        'colRMS_IZLAZVPV2
        '
        Me.colRMS_IZLAZVPV2.Caption = "IZNOSBEZ"
        Me.colRMS_IZLAZVPV2.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV2.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV2.Name = "colRMS_IZLAZVPV2"
        Me.colRMS_IZLAZVPV2.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV2.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV2.Visible = True
        Me.colRMS_IZLAZVPV2.VisibleIndex = 16
        Me.colRMS_IZLAZVPV2.Width = 29
        '
        'colRMS_IZLAZMPV2
        '
        Me.colRMS_IZLAZMPV2.Caption = "IZNOSSA"
        Me.colRMS_IZLAZMPV2.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV2.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV2.Name = "colRMS_IZLAZMPV2"
        Me.colRMS_IZLAZMPV2.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV2.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV2.Visible = True
        Me.colRMS_IZLAZMPV2.VisibleIndex = 17
        Me.colRMS_IZLAZMPV2.Width = 29
        '
        'colVS2
        '
        Me.colVS2.Caption = "VS"
        Me.colVS2.FieldName = "VS"
        Me.colVS2.Name = "colVS2"
        Me.colVS2.OptionsColumn.AllowEdit = False
        Me.colVS2.OptionsColumn.AllowFocus = False
        Me.colVS2.OptionsColumn.ShowInCustomizationForm = False
        Me.colVS2.Visible = True
        Me.colVS2.VisibleIndex = 18
        Me.colVS2.Width = 29
        '
        'colRMS_ROK2
        '
        Me.colRMS_ROK2.FieldName = "RMS_ROK"
        Me.colRMS_ROK2.Name = "colRMS_ROK2"
        Me.colRMS_ROK2.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK2.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK2.Visible = True
        Me.colRMS_ROK2.VisibleIndex = 20
        Me.colRMS_ROK2.Width = 57
        '
        'colAGP_NAZIV2
        '
        Me.colAGP_NAZIV2.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV2.Name = "colAGP_NAZIV2"
        Me.colAGP_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV2.Visible = True
        Me.colAGP_NAZIV2.VisibleIndex = 21
        Me.colAGP_NAZIV2.Width = 57
        '
        'colRMS_TARIFA2
        '
        Me.colRMS_TARIFA2.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA2.Name = "colRMS_TARIFA2"
        Me.colRMS_TARIFA2.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA2.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA2.Visible = True
        Me.colRMS_TARIFA2.VisibleIndex = 19
        Me.colRMS_TARIFA2.Width = 57
        '
        'colRMS_GARANCIJA2
        '
        Me.colRMS_GARANCIJA2.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA2.Name = "colRMS_GARANCIJA2"
        Me.colRMS_GARANCIJA2.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA2.OptionsColumn.AllowFocus = False
        Me.colRMS_GARANCIJA2.Visible = True
        Me.colRMS_GARANCIJA2.VisibleIndex = 22
        Me.colRMS_GARANCIJA2.Width = 57
        '
        'colART_POS_PLUKASE2
        '
        Me.colART_POS_PLUKASE2.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE2.Name = "colART_POS_PLUKASE2"
        Me.colART_POS_PLUKASE2.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE2.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE2.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_POS_PLUKASE2.Visible = True
        Me.colART_POS_PLUKASE2.VisibleIndex = 23
        Me.colART_POS_PLUKASE2.Width = 76
        '
        'colCUSTOMSUMMPV2
        '
        Me.colCUSTOMSUMMPV2.DisplayFormat.FormatString = "n2"
        Me.colCUSTOMSUMMPV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUSTOMSUMMPV2.FieldName = "CUSTOMSUMMPV"
        Me.colCUSTOMSUMMPV2.Name = "colCUSTOMSUMMPV2"
        Me.colCUSTOMSUMMPV2.OptionsColumn.AllowEdit = False
        Me.colCUSTOMSUMMPV2.OptionsColumn.AllowFocus = False
        Me.colCUSTOMSUMMPV2.OptionsColumn.ShowInExpressionEditor = False
        '
        'colART_ZAMJENSKI2
        '
        Me.colART_ZAMJENSKI2.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI2.Name = "colART_ZAMJENSKI2"
        Me.colART_ZAMJENSKI2.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI2.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI2.Visible = True
        Me.colART_ZAMJENSKI2.VisibleIndex = 24
        '
        'colART_PROIZVID2
        '
        Me.colART_PROIZVID2.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID2.Name = "colART_PROIZVID2"
        Me.colART_PROIZVID2.OptionsColumn.AllowEdit = False
        Me.colART_PROIZVID2.OptionsColumn.AllowFocus = False
        Me.colART_PROIZVID2.Visible = True
        Me.colART_PROIZVID2.VisibleIndex = 25
        '
        'colRaspolozivostStavke2
        '
        Me.colRaspolozivostStavke2.Caption = "Raspolož."
        Me.colRaspolozivostStavke2.FieldName = "RaspolozivostStavke"
        Me.colRaspolozivostStavke2.Name = "colRaspolozivostStavke2"
        Me.colRaspolozivostStavke2.OptionsColumn.AllowEdit = False
        Me.colRaspolozivostStavke2.OptionsColumn.AllowFocus = False
        Me.colRaspolozivostStavke2.Visible = True
        Me.colRaspolozivostStavke2.VisibleIndex = 26
        '
        'colRMS_UNESENIBARKOD2
        '
        Me.colRMS_UNESENIBARKOD2.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD2.Name = "colRMS_UNESENIBARKOD2"
        Me.colRMS_UNESENIBARKOD2.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD2.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD2.Visible = True
        Me.colRMS_UNESENIBARKOD2.VisibleIndex = 27
        '
        'colRMS_IZLAZNV2
        '
        Me.colRMS_IZLAZNV2.Caption = "GridColumn1"
        Me.colRMS_IZLAZNV2.FieldName = "RMS_IZLAZNV"
        Me.colRMS_IZLAZNV2.Name = "colRMS_IZLAZNV2"
        Me.colRMS_IZLAZNV2.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZNV2.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZNV2.Visible = True
        Me.colRMS_IZLAZNV2.VisibleIndex = 28
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(983, 604)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziSta.TabIndex = 55
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'imlPopup
        '
        Me.imlPopup.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imlPopup.ImageSize = New System.Drawing.Size(16, 16)
        Me.imlPopup.TransparentColor = System.Drawing.Color.Transparent
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCZag
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'FaktureSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1118, 670)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.TableLayout)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("FaktureSchedule.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1120, 625)
        Me.Name = "FaktureSchedule"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureForm"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_Zag.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        Me.SCC.Panel1.PerformLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.cboSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayout.ResumeLayout(False)
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.ceOmogucen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcMjeseci, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcMjeseci.ResumeLayout(False)
        Me.gcMjeseci.PerformLayout()
        CType(Me.ceBezKrajnjegDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deKrajnjiDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vrijemeIzvrsavanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPonavljanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPonavljanje.ResumeLayout(False)
        CType(Me.rgPonavljanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLETenderi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNarudzbe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNarudzbe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNarudzba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVozac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcIsporuke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcIsporuke.ResumeLayout(False)
        Me.gcIsporuke.PerformLayout()
        CType(Me.txtBrojIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatusIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBesplatnaIsporuka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNacinIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimalacOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboVrstaFakture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStatVrijednostIzvoza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOtpreme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOtpreme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtpremnica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDpoDani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimalac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        Me.pnlSta.PerformLayout()
        CType(Me.LayoutStavki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutStavki.ResumeLayout(False)
        CType(Me.cePOSUdioZavoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarzaPosPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosBez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPCPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPCPopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRokIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGarancija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopustOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopustRacunica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCUkupno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCUkupno.ResumeLayout(False)
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarzaPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPOSUdioZavoda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKolicina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMarza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMarzaIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVPC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPorez2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPorez3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMPC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPopustPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPopustIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPopustOpisLabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPopustRacunica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPopustOpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSerijskiBrojevi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGarancija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDodatniOpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRokTrajanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRokIsporuke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKolicinalbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVPCPopust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMPCPopust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIznosBez, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTarifa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZadnjaDonjaEmptyLinija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMarzaPosPopust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
