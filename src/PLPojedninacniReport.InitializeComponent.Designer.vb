Partial Class PLPojedninacniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim SummaryXRSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SummaryXRSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SummaryXRSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SummaryXRSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SummaryXRSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PlateDataSet1 = New LineWin.PlateDataSet()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatumIsplate = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPLS_ID = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBeneficiraniKoef = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBeneficiraniSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBeneficirani = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMinuliGodine = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTekuciRacun = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojRacuna = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoIsplate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDodKoef = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKoef = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObrJed = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOpcina = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRadnoMjesto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIme = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtOvlasteniLice = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtZaposleni = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.DetailOsnovice = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblIznosNeto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStopa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSati = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivOsnovice = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoOsnovice = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblDoprinosiF = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLicniOdbitakIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrutoII = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDodatniPIO = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCash = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObuastave = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDodaci = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNeto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLicniKoef = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNetoSaPorezom = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBruto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDoprinosiR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDJER = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNEZR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZDRR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIOR = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailDodaci = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader1 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblIznosDodaci = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDodaciNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter1 = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoDodaci = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailObustave = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader2 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblOstatakDuga = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObustaveIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObustaveNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter2 = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoObustave = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PlateDataSet1
        '
        Me.PlateDataSet1.DataSetName = "PlateDataSet"
        Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel50, Me.XrLabel49, Me.lblDatumIsplate, Me.txtPLS_ID, Me.lblBeneficiraniKoef, Me.lblBeneficiraniSifra, Me.lblBeneficirani, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.lblMinuliGodine, Me.XrLabel13, Me.lblTekuciRacun, Me.XrLabel12, Me.lblBrojRacuna, Me.XrLabel11, Me.lblMjestoIsplate, Me.XrLabel10, Me.lblDodKoef, Me.XrLabel9, Me.lblKoef, Me.XrLabel8, Me.lblObrJed, Me.XrLabel7, Me.lblOpcina, Me.XrLabel6, Me.lblRadnoMjesto, Me.XrLabel4, Me.lblIme, Me.XrLabel2, Me.XrLabel1, Me.txtTitle, Me.txtMojaFirma})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 296.25!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel50
        '
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.NAPOMENA")})
        Me.XrLabel50.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 277.7083!)
        Me.XrLabel50.Multiline = True
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(744.9993!, 18.54169!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UsePadding = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = "XrLabel50"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel49
        '
        Me.XrLabel49.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel49.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.DATUMISPLATE", "{0:dd.MM.yyyy.}")})
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(546.9996!, 206.5417!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(197.9999!, 17.79169!)
        Me.XrLabel49.StylePriority.UseBorderDashStyle = False
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.Text = "XrLabel49"
        '
        'lblDatumIsplate
        '
        Me.lblDatumIsplate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatumIsplate.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 206.5417!)
        Me.lblDatumIsplate.Name = "lblDatumIsplate"
        Me.lblDatumIsplate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumIsplate.SizeF = New System.Drawing.SizeF(141.5834!, 17.79166!)
        Me.lblDatumIsplate.StylePriority.UseFont = False
        Me.lblDatumIsplate.Text = "lblDatumIsplate"
        '
        'txtPLS_ID
        '
        Me.txtPLS_ID.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.PLS_ID")})
        Me.txtPLS_ID.LocationFloat = New DevExpress.Utils.PointFloat(645.0!, 0.0!)
        Me.txtPLS_ID.Name = "txtPLS_ID"
        Me.txtPLS_ID.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPLS_ID.SizeF = New System.Drawing.SizeF(100.0!, 19.45538!)
        Me.txtPLS_ID.StylePriority.UseTextAlignment = False
        Me.txtPLS_ID.Text = "txtPLS_ID"
        Me.txtPLS_ID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtPLS_ID.Visible = False
        '
        'lblBeneficiraniKoef
        '
        Me.lblBeneficiraniKoef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBeneficiraniKoef.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 259.9166!)
        Me.lblBeneficiraniKoef.Name = "lblBeneficiraniKoef"
        Me.lblBeneficiraniKoef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBeneficiraniKoef.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblBeneficiraniKoef.StylePriority.UseFont = False
        Me.lblBeneficiraniKoef.Text = "lblBeneficiraniKoef"
        '
        'lblBeneficiraniSifra
        '
        Me.lblBeneficiraniSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBeneficiraniSifra.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 242.1249!)
        Me.lblBeneficiraniSifra.Name = "lblBeneficiraniSifra"
        Me.lblBeneficiraniSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBeneficiraniSifra.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblBeneficiraniSifra.StylePriority.UseFont = False
        Me.lblBeneficiraniSifra.Text = "lblBeneficiraniSifra"
        '
        'lblBeneficirani
        '
        Me.lblBeneficirani.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBeneficirani.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 224.3333!)
        Me.lblBeneficirani.Name = "lblBeneficirani"
        Me.lblBeneficirani.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBeneficirani.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblBeneficirani.StylePriority.UseFont = False
        Me.lblBeneficirani.Text = "lblBeneficirani"
        '
        'XrLabel16
        '
        Me.XrLabel16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.BENEFICIRANIKOEF", "{0:n2}")})
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 259.9166!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(197.9998!, 17.79166!)
        Me.XrLabel16.StylePriority.UseBorderDashStyle = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.Text = "XrLabel16"
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.BENEFICIRANISIFRA")})
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 242.125!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(197.9998!, 17.79164!)
        Me.XrLabel15.StylePriority.UseBorderDashStyle = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.BENEFICIRANI")})
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 224.3333!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(197.9999!, 17.79166!)
        Me.XrLabel14.StylePriority.UseBorderDashStyle = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.Text = "XrLabel14"
        '
        'lblMinuliGodine
        '
        Me.lblMinuliGodine.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMinuliGodine.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 188.75!)
        Me.lblMinuliGodine.Name = "lblMinuliGodine"
        Me.lblMinuliGodine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMinuliGodine.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblMinuliGodine.StylePriority.UseFont = False
        Me.lblMinuliGodine.Text = "lblMinuliGodine"
        '
        'XrLabel13
        '
        Me.XrLabel13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.MINULIGODINE", "{0:n2}")})
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 188.75!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(197.9999!, 17.79167!)
        Me.XrLabel13.StylePriority.UseBorderDashStyle = False
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'lblTekuciRacun
        '
        Me.lblTekuciRacun.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTekuciRacun.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 170.9584!)
        Me.lblTekuciRacun.Name = "lblTekuciRacun"
        Me.lblTekuciRacun.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTekuciRacun.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblTekuciRacun.StylePriority.UseFont = False
        Me.lblTekuciRacun.Text = "lblTekuciRacun"
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.TEKUCIRACUN")})
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 170.9584!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(198.0!, 17.79163!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'lblBrojRacuna
        '
        Me.lblBrojRacuna.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBrojRacuna.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 153.1667!)
        Me.lblBrojRacuna.Name = "lblBrojRacuna"
        Me.lblBrojRacuna.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojRacuna.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblBrojRacuna.StylePriority.UseFont = False
        Me.lblBrojRacuna.Text = "lblBrojRacuna"
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.BROJRACUNA")})
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 153.1667!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(198.0!, 17.79163!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'lblMjestoIsplate
        '
        Me.lblMjestoIsplate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMjestoIsplate.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 135.375!)
        Me.lblMjestoIsplate.Name = "lblMjestoIsplate"
        Me.lblMjestoIsplate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjestoIsplate.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblMjestoIsplate.StylePriority.UseFont = False
        Me.lblMjestoIsplate.Text = "lblMjestoIsplate"
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.MJESTOISPLATE")})
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 135.375!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(197.9999!, 17.7917!)
        Me.XrLabel10.StylePriority.UseBorderDashStyle = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.Text = "XrLabel10"
        '
        'lblDodKoef
        '
        Me.lblDodKoef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDodKoef.LocationFloat = New DevExpress.Utils.PointFloat(2.000427!, 259.9166!)
        Me.lblDodKoef.Name = "lblDodKoef"
        Me.lblDodKoef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDodKoef.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblDodKoef.StylePriority.UseFont = False
        Me.lblDodKoef.Text = "lblDodKoef"
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.DODKOEF", "{0:n2}")})
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(152.6249!, 259.9166!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(200.0!, 17.79167!)
        Me.XrLabel9.StylePriority.UseBorderDashStyle = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.Text = "XrLabel9"
        '
        'lblKoef
        '
        Me.lblKoef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKoef.LocationFloat = New DevExpress.Utils.PointFloat(2.000427!, 242.125!)
        Me.lblKoef.Name = "lblKoef"
        Me.lblKoef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKoef.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblKoef.StylePriority.UseFont = False
        Me.lblKoef.Text = "lblKoef"
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.KOEF", "{0:n2}")})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(152.6249!, 242.125!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(200.0!, 17.79166!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'lblObrJed
        '
        Me.lblObrJed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObrJed.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 188.75!)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrJed.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblObrJed.StylePriority.UseFont = False
        Me.lblObrJed.Text = "lblObrJed"
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.OBRJED")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(150.6245!, 188.75!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(200.0!, 17.79166!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'lblOpcina
        '
        Me.lblOpcina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOpcina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 170.9584!)
        Me.lblOpcina.Name = "lblOpcina"
        Me.lblOpcina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOpcina.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblOpcina.StylePriority.UseFont = False
        Me.lblOpcina.Text = "lblOpcina"
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.OPCINA")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(150.6245!, 170.9584!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(200.0!, 17.79166!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'lblRadnoMjesto
        '
        Me.lblRadnoMjesto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRadnoMjesto.LocationFloat = New DevExpress.Utils.PointFloat(0.0001300465!, 153.1665!)
        Me.lblRadnoMjesto.Name = "lblRadnoMjesto"
        Me.lblRadnoMjesto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRadnoMjesto.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblRadnoMjesto.StylePriority.UseFont = False
        Me.lblRadnoMjesto.Text = "lblRadnoMjesto"
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.RADNOMJESTO")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(150.6248!, 153.1667!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(200.0!, 17.79166!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'lblIme
        '
        Me.lblIme.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIme.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 135.375!)
        Me.lblIme.Name = "lblIme"
        Me.lblIme.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIme.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblIme.StylePriority.UseFont = False
        Me.lblIme.Text = "lblIme"
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.IME")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(150.6247!, 135.375!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(200.0!, 17.79166!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.PERIOD")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 100.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(744.9996!, 24.04165!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtTitle
        '
        Me.txtTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 62.46684!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(744.9999!, 28.7415!)
        Me.txtTitle.StylePriority.UseBorders = False
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.txtTitle.WordWrap = False
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
            Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(621.4581!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight, Me.txtOvlasteniLice, Me.txtZaposleni, Me.XrLine2, Me.XrLine1})
        Me.PageFooter.HeightF = 81.87503!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(322.9996!, 64.5834!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(422.9996!, 64.58334!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(324.0004!, 17.29156!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 64.58334!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(322.9996!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'txtOvlasteniLice
        '
        Me.txtOvlasteniLice.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.txtOvlasteniLice.CanGrow = False
        Me.txtOvlasteniLice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.txtOvlasteniLice.LocationFloat = New DevExpress.Utils.PointFloat(418.875!, 1.999998!)
        Me.txtOvlasteniLice.Name = "txtOvlasteniLice"
        Me.txtOvlasteniLice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtOvlasteniLice.SizeF = New System.Drawing.SizeF(328.125!, 15.7917!)
        Me.txtOvlasteniLice.StylePriority.UseFont = False
        Me.txtOvlasteniLice.StylePriority.UseTextAlignment = False
        Me.txtOvlasteniLice.Text = "txtOvlasteniLice"
        Me.txtOvlasteniLice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'txtZaposleni
        '
        Me.txtZaposleni.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.txtZaposleni.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 1.999998!)
        Me.txtZaposleni.Name = "txtZaposleni"
        Me.txtZaposleni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtZaposleni.SizeF = New System.Drawing.SizeF(328.125!, 15.7917!)
        Me.txtZaposleni.StylePriority.UseFont = False
        Me.txtZaposleni.StylePriority.UseTextAlignment = False
        Me.txtZaposleni.Text = "txtZaposleni"
        Me.txtZaposleni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLine2
        '
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(328.125!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(418.875!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(326.1245!, 2.0!)
        '
        'DetailOsnovice
        '
        Me.DetailOsnovice.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.ReportHeader, Me.ReportFooter})
        Me.DetailOsnovice.DataMember = "PlatnaLista_Osnovice_Sub"
        Me.DetailOsnovice.DataSource = Me.PlateDataSet1
        Me.DetailOsnovice.Level = 0
        Me.DetailOsnovice.Name = "DetailOsnovice"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel47, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17})
        Me.Detail1.HeightF = 18.0!
        Me.Detail1.Name = "Detail1"
        '
        'XrLabel47
        '
        Me.XrLabel47.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel47.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel47.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.IZNOSNETO", "{0:n2}")})
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(505.8332!, 0.0!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(115.6246!, 18.0!)
        Me.XrLabel47.StylePriority.UseBorderDashStyle = False
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = "XrLabel47"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel20
        '
        Me.XrLabel20.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.IZNOS", "{0:n2}")})
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(621.4581!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(123.5419!, 18.0!)
        Me.XrLabel20.StylePriority.UseBorderDashStyle = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel19
        '
        Me.XrLabel19.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.STOPA", "{0:n2}")})
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(405.8331!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel19.StylePriority.UseBorderDashStyle = False
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.SATI", "{0:n2}")})
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(305.8331!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel18.StylePriority.UseBorderDashStyle = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel17
        '
        Me.XrLabel17.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.NAZIV")})
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(305.8331!, 18.0!)
        Me.XrLabel17.StylePriority.UseBorderDashStyle = False
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.Text = "XrLabel17"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblIznosNeto, Me.lblIznos, Me.lblStopa, Me.lblSati, Me.lblNazivOsnovice})
        Me.ReportHeader.HeightF = 28.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblIznosNeto
        '
        Me.lblIznosNeto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIznosNeto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIznosNeto.LocationFloat = New DevExpress.Utils.PointFloat(505.8332!, 9.999974!)
        Me.lblIznosNeto.Name = "lblIznosNeto"
        Me.lblIznosNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIznosNeto.SizeF = New System.Drawing.SizeF(115.6246!, 18.0!)
        Me.lblIznosNeto.StylePriority.UseBorders = False
        Me.lblIznosNeto.StylePriority.UseFont = False
        Me.lblIznosNeto.StylePriority.UseTextAlignment = False
        Me.lblIznosNeto.Text = "lblIznos"
        Me.lblIznosNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblIznos
        '
        Me.lblIznos.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIznos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIznos.LocationFloat = New DevExpress.Utils.PointFloat(621.4581!, 10.0!)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIznos.SizeF = New System.Drawing.SizeF(123.5417!, 18.0!)
        Me.lblIznos.StylePriority.UseBorders = False
        Me.lblIznos.StylePriority.UseFont = False
        Me.lblIznos.StylePriority.UseTextAlignment = False
        Me.lblIznos.Text = "lblIznos"
        Me.lblIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblStopa
        '
        Me.lblStopa.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStopa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStopa.LocationFloat = New DevExpress.Utils.PointFloat(405.8331!, 10.0!)
        Me.lblStopa.Name = "lblStopa"
        Me.lblStopa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStopa.SizeF = New System.Drawing.SizeF(99.99994!, 18.0!)
        Me.lblStopa.StylePriority.UseBorders = False
        Me.lblStopa.StylePriority.UseFont = False
        Me.lblStopa.StylePriority.UseTextAlignment = False
        Me.lblStopa.Text = "lblStopa"
        Me.lblStopa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSati
        '
        Me.lblSati.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSati.LocationFloat = New DevExpress.Utils.PointFloat(305.8331!, 9.999974!)
        Me.lblSati.Name = "lblSati"
        Me.lblSati.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSati.SizeF = New System.Drawing.SizeF(99.99997!, 18.0!)
        Me.lblSati.StylePriority.UseBorders = False
        Me.lblSati.StylePriority.UseFont = False
        Me.lblSati.StylePriority.UseTextAlignment = False
        Me.lblSati.Text = "lblSati"
        Me.lblSati.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNazivOsnovice
        '
        Me.lblNazivOsnovice.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.All), DevExpress.XtraPrinting.BorderSide)
        Me.lblNazivOsnovice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivOsnovice.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblNazivOsnovice.Name = "lblNazivOsnovice"
        Me.lblNazivOsnovice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNazivOsnovice.SizeF = New System.Drawing.SizeF(305.8331!, 18.0!)
        Me.lblNazivOsnovice.StylePriority.UseBorders = False
        Me.lblNazivOsnovice.StylePriority.UseFont = False
        Me.lblNazivOsnovice.Text = "lblNazivOsnovice"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel48, Me.XrLabel23, Me.XrLabel21, Me.lblUkupnoOsnovice})
        Me.ReportFooter.HeightF = 17.79167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.IZNOSNETO")})
        Me.XrLabel48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(405.8331!, 0.0!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(215.6247!, 17.79167!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        SummaryXRSummary1.FormatString = "{0:n2}"
        SummaryXRSummary1.IgnoreNullValues = True
        SummaryXRSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel48.Summary = SummaryXRSummary1
        Me.XrLabel48.Text = "XrLabel48"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.IZNOS")})
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(621.4584!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(123.5416!, 17.79167!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        SummaryXRSummary2.FormatString = "{0:n2}"
        SummaryXRSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel23.Summary = SummaryXRSummary2
        Me.XrLabel23.Text = "XrLabel23"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Osnovice_Sub.SATI")})
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(305.8331!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(100.0!, 17.79167!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        SummaryXRSummary3.FormatString = "{0:n2}"
        SummaryXRSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel21.Summary = SummaryXRSummary3
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUkupnoOsnovice
        '
        Me.lblUkupnoOsnovice.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUkupnoOsnovice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoOsnovice.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUkupnoOsnovice.Name = "lblUkupnoOsnovice"
        Me.lblUkupnoOsnovice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoOsnovice.SizeF = New System.Drawing.SizeF(305.8331!, 17.79166!)
        Me.lblUkupnoOsnovice.StylePriority.UseBorders = False
        Me.lblUkupnoOsnovice.StylePriority.UseFont = False
        Me.lblUkupnoOsnovice.Text = "lblUkupnoOsnovice"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDoprinosiF, Me.XrLabel3, Me.XrLabel51, Me.XrLabel46, Me.XrLabel45, Me.lblPorezIznos, Me.lblLicniOdbitakIznos, Me.XrLabel43, Me.lblBrutoII, Me.lblDodatniPIO, Me.XrLabel35, Me.lblCash, Me.XrLabel34, Me.lblObuastave, Me.XrLabel33, Me.lblDodaci, Me.XrLabel32, Me.lblNeto, Me.XrLabel31, Me.lblLicniKoef, Me.XrLabel30, Me.lblNetoSaPorezom, Me.XrLabel29, Me.lblBruto, Me.XrLabel28, Me.lblDoprinosiR, Me.XrLabel27, Me.lblDJER, Me.XrLabel26, Me.lblNEZR, Me.XrLabel25, Me.lblZDRR, Me.XrLabel22, Me.XrLabel24, Me.lblPIOR})
        Me.GroupFooter1.HeightF = 177.9168!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        '
        'lblDoprinosiF
        '
        Me.lblDoprinosiF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDoprinosiF.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 142.3335!)
        Me.lblDoprinosiF.Name = "lblDoprinosiF"
        Me.lblDoprinosiF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDoprinosiF.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblDoprinosiF.StylePriority.UseFont = False
        Me.lblDoprinosiF.Text = "lblDoprinosiF"
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.DOPRINOSIF", "{0:n2}")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(152.6248!, 142.3352!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(198.0!, 17.79!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel51
        '
        Me.XrLabel51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 160.1251!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(348.6244!, 17.79166!)
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.Text = "NETO *: Neto iznos sa porezom"
        '
        'XrLabel46
        '
        Me.XrLabel46.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel46.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.POREZ", "{0:n2}")})
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(546.9996!, 53.37674!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(198.0!, 17.79!)
        Me.XrLabel46.StylePriority.UseBorderDashStyle = False
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "XrLabel46"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel45
        '
        Me.XrLabel45.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel45.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.LICNIODBITAKIZNOS", "{0:n2}")})
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(150.6245!, 106.7534!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(198.0!, 17.79!)
        Me.XrLabel45.StylePriority.UseBorderDashStyle = False
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "XrLabel45"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPorezIznos
        '
        Me.lblPorezIznos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorezIznos.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 53.37502!)
        Me.lblPorezIznos.Name = "lblPorezIznos"
        Me.lblPorezIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorezIznos.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblPorezIznos.StylePriority.UseFont = False
        Me.lblPorezIznos.Text = "lblPorezIznos"
        '
        'lblLicniOdbitakIznos
        '
        Me.lblLicniOdbitakIznos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblLicniOdbitakIznos.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 106.7501!)
        Me.lblLicniOdbitakIznos.Name = "lblLicniOdbitakIznos"
        Me.lblLicniOdbitakIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLicniOdbitakIznos.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblLicniOdbitakIznos.StylePriority.UseFont = False
        Me.lblLicniOdbitakIznos.Text = "lblLicniOdbitakIznos"
        '
        'XrLabel43
        '
        Me.XrLabel43.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel43.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.BRUTOII", "{0:n2}")})
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(150.6248!, 124.5434!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(198.0!, 17.79!)
        Me.XrLabel43.StylePriority.UseBorderDashStyle = False
        Me.XrLabel43.StylePriority.UseBorders = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.Text = "XrLabel43"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblBrutoII
        '
        Me.lblBrutoII.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBrutoII.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 124.5418!)
        Me.lblBrutoII.Name = "lblBrutoII"
        Me.lblBrutoII.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrutoII.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblBrutoII.StylePriority.UseFont = False
        Me.lblBrutoII.Text = "lblBrutoII"
        '
        'lblDodatniPIO
        '
        Me.lblDodatniPIO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDodatniPIO.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 71.16674!)
        Me.lblDodatniPIO.Name = "lblDodatniPIO"
        Me.lblDodatniPIO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDodatniPIO.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblDodatniPIO.StylePriority.UseFont = False
        Me.lblDodatniPIO.Text = "lblDodatniPIO"
        '
        'XrLabel35
        '
        Me.XrLabel35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.DODPIO", "{0:n2}")})
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(150.6248!, 71.16674!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(200.0!, 17.79167!)
        Me.XrLabel35.StylePriority.UseBorderDashStyle = False
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "XrLabel35"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCash
        '
        Me.lblCash.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCash.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 124.5418!)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCash.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblCash.StylePriority.UseFont = False
        Me.lblCash.Text = "lblCash"
        '
        'XrLabel34
        '
        Me.XrLabel34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.CASH", "{0:n2}")})
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 124.5418!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(197.9996!, 17.79167!)
        Me.XrLabel34.StylePriority.UseBorderDashStyle = False
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "XrLabel34"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblObuastave
        '
        Me.lblObuastave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObuastave.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 106.7501!)
        Me.lblObuastave.Name = "lblObuastave"
        Me.lblObuastave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObuastave.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblObuastave.StylePriority.UseFont = False
        Me.lblObuastave.Text = "lblObuastave"
        '
        'XrLabel33
        '
        Me.XrLabel33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.OBUSTAVE", "{0:n2}")})
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 106.7501!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(197.9997!, 17.79166!)
        Me.XrLabel33.StylePriority.UseBorderDashStyle = False
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "XrLabel33"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDodaci
        '
        Me.lblDodaci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDodaci.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 88.95842!)
        Me.lblDodaci.Name = "lblDodaci"
        Me.lblDodaci.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDodaci.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblDodaci.StylePriority.UseFont = False
        Me.lblDodaci.Text = "lblDodaci"
        '
        'XrLabel32
        '
        Me.XrLabel32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.DODACI", "{0:n2}")})
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 88.95842!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(197.9997!, 17.79167!)
        Me.XrLabel32.StylePriority.UseBorderDashStyle = False
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "XrLabel32"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNeto
        '
        Me.lblNeto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNeto.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 71.16674!)
        Me.lblNeto.Name = "lblNeto"
        Me.lblNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNeto.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblNeto.StylePriority.UseFont = False
        Me.lblNeto.Text = "lblNeto"
        '
        'XrLabel31
        '
        Me.XrLabel31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.NETO", "{0:n2}")})
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 71.16674!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(197.9998!, 17.79166!)
        Me.XrLabel31.StylePriority.UseBorderDashStyle = False
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "XrLabel31"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblLicniKoef
        '
        Me.lblLicniKoef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblLicniKoef.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 88.95842!)
        Me.lblLicniKoef.Name = "lblLicniKoef"
        Me.lblLicniKoef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLicniKoef.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblLicniKoef.StylePriority.UseFont = False
        Me.lblLicniKoef.Text = "lblLicniKoef"
        '
        'XrLabel30
        '
        Me.XrLabel30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.LICNIKOEF", "{0:n2}")})
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(150.6247!, 88.95839!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(197.9998!, 17.79167!)
        Me.XrLabel30.StylePriority.UseBorderDashStyle = False
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "XrLabel30"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNetoSaPorezom
        '
        Me.lblNetoSaPorezom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNetoSaPorezom.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 35.58337!)
        Me.lblNetoSaPorezom.Name = "lblNetoSaPorezom"
        Me.lblNetoSaPorezom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNetoSaPorezom.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblNetoSaPorezom.StylePriority.UseFont = False
        Me.lblNetoSaPorezom.Text = "lblNetoSaPorezom"
        '
        'XrLabel29
        '
        Me.XrLabel29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.NETOSAPOREZOM", "{0:n2}")})
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 35.58337!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(197.9998!, 17.79166!)
        Me.XrLabel29.StylePriority.UseBorderDashStyle = False
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblBruto
        '
        Me.lblBruto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBruto.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 0.0!)
        Me.lblBruto.Name = "lblBruto"
        Me.lblBruto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBruto.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblBruto.StylePriority.UseFont = False
        Me.lblBruto.Text = "lblBruto"
        '
        'XrLabel28
        '
        Me.XrLabel28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.BRUTO", "{0:n2}")})
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 0.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(197.9998!, 17.79166!)
        Me.XrLabel28.StylePriority.UseBorderDashStyle = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDoprinosiR
        '
        Me.lblDoprinosiR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDoprinosiR.LocationFloat = New DevExpress.Utils.PointFloat(396.875!, 17.79169!)
        Me.lblDoprinosiR.Name = "lblDoprinosiR"
        Me.lblDoprinosiR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDoprinosiR.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblDoprinosiR.StylePriority.UseFont = False
        Me.lblDoprinosiR.Text = "lblDoprinosiR"
        '
        'XrLabel27
        '
        Me.XrLabel27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.DOPRINOSIR", "{0:n2}")})
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 17.79169!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(197.9998!, 17.79167!)
        Me.XrLabel27.StylePriority.UseBorderDashStyle = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDJER
        '
        Me.lblDJER.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDJER.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.37505!)
        Me.lblDJER.Name = "lblDJER"
        Me.lblDJER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDJER.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblDJER.StylePriority.UseFont = False
        Me.lblDJER.Text = "lblDJER"
        '
        'XrLabel26
        '
        Me.XrLabel26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.DJER", "{0:n2}")})
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(150.6247!, 53.37505!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(200.0!, 17.79167!)
        Me.XrLabel26.StylePriority.UseBorderDashStyle = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "XrLabel26"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNEZR
        '
        Me.lblNEZR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNEZR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 35.58337!)
        Me.lblNEZR.Name = "lblNEZR"
        Me.lblNEZR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNEZR.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblNEZR.StylePriority.UseFont = False
        Me.lblNEZR.Text = "lblNEZR"
        '
        'XrLabel25
        '
        Me.XrLabel25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.NEZR", "{0:n2}")})
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(150.6247!, 35.58337!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(200.0!, 17.79167!)
        Me.XrLabel25.StylePriority.UseBorderDashStyle = False
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblZDRR
        '
        Me.lblZDRR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZDRR.LocationFloat = New DevExpress.Utils.PointFloat(7.947286E-06!, 17.79169!)
        Me.lblZDRR.Name = "lblZDRR"
        Me.lblZDRR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZDRR.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblZDRR.StylePriority.UseFont = False
        Me.lblZDRR.Text = "lblZDRR"
        '
        'XrLabel22
        '
        Me.XrLabel22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.ZDRR", "{0:n2}")})
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(150.6247!, 17.79169!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(200.0!, 17.79166!)
        Me.XrLabel22.StylePriority.UseBorderDashStyle = False
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel24
        '
        Me.XrLabel24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista.PIOR", "{0:n2}")})
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(150.6247!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(200.0!, 17.79166!)
        Me.XrLabel24.StylePriority.UseBorderDashStyle = False
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "XrLabel24"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPIOR
        '
        Me.lblPIOR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPIOR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPIOR.Name = "lblPIOR"
        Me.lblPIOR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPIOR.SizeF = New System.Drawing.SizeF(139.5833!, 17.79166!)
        Me.lblPIOR.StylePriority.UseFont = False
        Me.lblPIOR.Text = "lblPIOR"
        '
        'DetailDodaci
        '
        Me.DetailDodaci.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.ReportHeader1, Me.ReportFooter1})
        Me.DetailDodaci.DataMember = "PlatnaLista_Dodaci_Sub"
        Me.DetailDodaci.DataSource = Me.PlateDataSet1
        Me.DetailDodaci.Level = 1
        Me.DetailDodaci.Name = "DetailDodaci"
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel37, Me.XrLabel36})
        Me.Detail2.HeightF = 17.79!
        Me.Detail2.Name = "Detail2"
        '
        'XrLabel37
        '
        Me.XrLabel37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Dodaci_Sub.IZNOS")})
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(621.458!, 0.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(123.542!, 17.79!)
        Me.XrLabel37.StylePriority.UseBorderDashStyle = False
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "XrLabel37"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel36
        '
        Me.XrLabel36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Dodaci_Sub.NAZIV")})
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(621.4579!, 17.79!)
        Me.XrLabel36.StylePriority.UseBorderDashStyle = False
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.Text = "XrLabel36"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblIznosDodaci, Me.lblDodaciNaziv})
        Me.ReportHeader1.HeightF = 28.125!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'lblIznosDodaci
        '
        Me.lblIznosDodaci.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIznosDodaci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIznosDodaci.LocationFloat = New DevExpress.Utils.PointFloat(621.4579!, 9.999974!)
        Me.lblIznosDodaci.Name = "lblIznosDodaci"
        Me.lblIznosDodaci.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIznosDodaci.SizeF = New System.Drawing.SizeF(123.5417!, 17.79166!)
        Me.lblIznosDodaci.StylePriority.UseBorders = False
        Me.lblIznosDodaci.StylePriority.UseFont = False
        Me.lblIznosDodaci.StylePriority.UseTextAlignment = False
        Me.lblIznosDodaci.Text = "lblIznosDodaci"
        Me.lblIznosDodaci.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDodaciNaziv
        '
        Me.lblDodaciNaziv.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.All), DevExpress.XtraPrinting.BorderSide)
        Me.lblDodaciNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDodaciNaziv.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 9.999974!)
        Me.lblDodaciNaziv.Name = "lblDodaciNaziv"
        Me.lblDodaciNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDodaciNaziv.SizeF = New System.Drawing.SizeF(621.4579!, 17.79166!)
        Me.lblDodaciNaziv.StylePriority.UseBorders = False
        Me.lblDodaciNaziv.StylePriority.UseFont = False
        Me.lblDodaciNaziv.Text = "lblDodaciNaziv"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel40, Me.lblUkupnoDodaci})
        Me.ReportFooter1.HeightF = 34.375!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'XrLabel40
        '
        Me.XrLabel40.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel40.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Dodaci_Sub.IZNOS")})
        Me.XrLabel40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(621.4576!, 0.001653036!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(123.542!, 17.79!)
        Me.XrLabel40.StylePriority.UseBorderDashStyle = False
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        SummaryXRSummary4.FormatString = "{0:n2}"
        SummaryXRSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel40.Summary = SummaryXRSummary4
        Me.XrLabel40.Text = "XrLabel40"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUkupnoDodaci
        '
        Me.lblUkupnoDodaci.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUkupnoDodaci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoDodaci.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUkupnoDodaci.Name = "lblUkupnoDodaci"
        Me.lblUkupnoDodaci.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoDodaci.SizeF = New System.Drawing.SizeF(621.4579!, 17.79166!)
        Me.lblUkupnoDodaci.StylePriority.UseBorders = False
        Me.lblUkupnoDodaci.StylePriority.UseFont = False
        Me.lblUkupnoDodaci.Text = "lblUkupnoDodaci"
        '
        'DetailObustave
        '
        Me.DetailObustave.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.ReportHeader2, Me.ReportFooter2})
        Me.DetailObustave.DataMember = "PlatnaLista_Obustave_Sub"
        Me.DetailObustave.DataSource = Me.PlateDataSet1
        Me.DetailObustave.Level = 2
        Me.DetailObustave.Name = "DetailObustave"
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel42, Me.XrLabel39, Me.XrLabel38})
        Me.Detail3.HeightF = 17.79!
        Me.Detail3.Name = "Detail3"
        '
        'XrLabel42
        '
        Me.XrLabel42.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel42.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Obustave_Sub.OstatakDuga", "{0:n2}")})
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(621.4581!, 0.0!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(125.5419!, 17.79!)
        Me.XrLabel42.StylePriority.UseBorderDashStyle = False
        Me.XrLabel42.StylePriority.UseBorders = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "XrLabel42"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel39
        '
        Me.XrLabel39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel39.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Obustave_Sub.IZNOS", "{0:n2}")})
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(497.9164!, 0.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(123.5415!, 17.79!)
        Me.XrLabel39.StylePriority.UseBorderDashStyle = False
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "XrLabel39"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel38
        '
        Me.XrLabel38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel38.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Obustave_Sub.NAZIV")})
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(497.9163!, 17.79!)
        Me.XrLabel38.StylePriority.UseBorderDashStyle = False
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.Text = "XrLabel38"
        '
        'ReportHeader2
        '
        Me.ReportHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblOstatakDuga, Me.lblObustaveIznos, Me.lblObustaveNaziv})
        Me.ReportHeader2.HeightF = 29.16671!
        Me.ReportHeader2.Name = "ReportHeader2"
        '
        'lblOstatakDuga
        '
        Me.lblOstatakDuga.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOstatakDuga.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOstatakDuga.LocationFloat = New DevExpress.Utils.PointFloat(621.4583!, 11.37505!)
        Me.lblOstatakDuga.Name = "lblOstatakDuga"
        Me.lblOstatakDuga.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOstatakDuga.SizeF = New System.Drawing.SizeF(125.5417!, 17.79166!)
        Me.lblOstatakDuga.StylePriority.UseBorders = False
        Me.lblOstatakDuga.StylePriority.UseFont = False
        Me.lblOstatakDuga.StylePriority.UseTextAlignment = False
        Me.lblOstatakDuga.Text = "lblOstatakDuga"
        Me.lblOstatakDuga.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblObustaveIznos
        '
        Me.lblObustaveIznos.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblObustaveIznos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObustaveIznos.LocationFloat = New DevExpress.Utils.PointFloat(497.9164!, 11.37498!)
        Me.lblObustaveIznos.Name = "lblObustaveIznos"
        Me.lblObustaveIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObustaveIznos.SizeF = New System.Drawing.SizeF(123.5417!, 17.79166!)
        Me.lblObustaveIznos.StylePriority.UseBorders = False
        Me.lblObustaveIznos.StylePriority.UseFont = False
        Me.lblObustaveIznos.StylePriority.UseTextAlignment = False
        Me.lblObustaveIznos.Text = "lblObustaveIznos"
        Me.lblObustaveIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblObustaveNaziv
        '
        Me.lblObustaveNaziv.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.All), DevExpress.XtraPrinting.BorderSide)
        Me.lblObustaveNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObustaveNaziv.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 11.37498!)
        Me.lblObustaveNaziv.Name = "lblObustaveNaziv"
        Me.lblObustaveNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObustaveNaziv.SizeF = New System.Drawing.SizeF(497.9162!, 17.79166!)
        Me.lblObustaveNaziv.StylePriority.UseBorders = False
        Me.lblObustaveNaziv.StylePriority.UseFont = False
        Me.lblObustaveNaziv.Text = "lblObustaveNaziv"
        '
        'ReportFooter2
        '
        Me.ReportFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel44, Me.XrLabel41, Me.lblUkupnoObustave})
        Me.ReportFooter2.HeightF = 17.79166!
        Me.ReportFooter2.Name = "ReportFooter2"
        '
        'XrLabel44
        '
        Me.XrLabel44.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(621.4584!, 0.001653036!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(125.5416!, 17.79!)
        Me.XrLabel44.StylePriority.UseBorders = False
        Me.XrLabel44.Text = " "
        '
        'XrLabel41
        '
        Me.XrLabel41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel41.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PlatnaLista_Obustave_Sub.IZNOS")})
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(497.9166!, 0.0!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(123.5412!, 17.79!)
        Me.XrLabel41.StylePriority.UseBorderDashStyle = False
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        SummaryXRSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel41.Summary = SummaryXRSummary5
        Me.XrLabel41.Text = "XrLabel41"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUkupnoObustave
        '
        Me.lblUkupnoObustave.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUkupnoObustave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoObustave.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUkupnoObustave.Name = "lblUkupnoObustave"
        Me.lblUkupnoObustave.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoObustave.SizeF = New System.Drawing.SizeF(497.9164!, 17.79166!)
        Me.lblUkupnoObustave.StylePriority.UseBorders = False
        Me.lblUkupnoObustave.StylePriority.UseFont = False
        Me.lblUkupnoObustave.Text = "lblUkupnoObustave"
        '
        'PLPojedninacniReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.PageFooter, Me.DetailOsnovice, Me.GroupFooter1, Me.DetailDodaci, Me.DetailObustave})
        Me.DataMember = "PlatnaLista"
        Me.DataSource = Me.PlateDataSet1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
