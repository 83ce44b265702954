Partial Class RMKartice
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary38 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIzlazNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlazNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorez = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtSubTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblMPV2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezV2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPV2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMV2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKol2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNV2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJedinicno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopustIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopustPosto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopust = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDokument = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNalog = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVN = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVDNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New RMIzvjestaji()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.fldSumIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumIzlazNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumIzlazVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumIzlazMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumUlazNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumUlazVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumUlazMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblFooter1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblFooter2 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel34, Me.XrLabel33, Me.XrLabel32, Me.XrLabel31, Me.XrLabel30, Me.fldIzlazNV, Me.fldIzlaz, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.fldUlazNV, Me.fldUlaz, Me.XrLabel15, Me.fldPorez, Me.fldVPC, Me.fldMarza, Me.fldNC, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 14.00009!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel34
        '
        Me.XrLabel34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV", "{0:n2}")})
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(755.2291!, 0.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(48.00043!, 13.99999!)
        Me.XrLabel34.StylePriority.UseBorderDashStyle = False
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "XrLabel34"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMPV", "{0:n2}")})
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(1037.479!, 0.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(48.00037!, 13.99999!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "XrLabel33"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel32.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZPOREZV", "{0:n2}")})
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(989.0634!, 0.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(48.0!, 13.99999!)
        Me.XrLabel32.StylePriority.UseBorderDashStyle = False
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "XrLabel32"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel31
        '
        Me.XrLabel31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZVPV", "{0:n2}")})
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(941.0634!, 0.0!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(48.0!, 13.99999!)
        Me.XrLabel31.StylePriority.UseBorderDashStyle = False
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "XrLabel31"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel30
        '
        Me.XrLabel30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMARZAV", "{0:n2}")})
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(893.0635!, 0.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(48.0!, 13.99999!)
        Me.XrLabel30.StylePriority.UseBorderDashStyle = False
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "XrLabel30"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldIzlazNV
        '
        Me.fldIzlazNV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldIzlazNV.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldIzlazNV.CanGrow = False
        Me.fldIzlazNV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV", "{0:n2}")})
        Me.fldIzlazNV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldIzlazNV.LocationFloat = New DevExpress.Utils.PointFloat(845.2296!, 0.0!)
        Me.fldIzlazNV.Name = "fldIzlazNV"
        Me.fldIzlazNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIzlazNV.SizeF = New System.Drawing.SizeF(47.83386!, 14.0!)
        Me.fldIzlazNV.StylePriority.UseBorderDashStyle = False
        Me.fldIzlazNV.StylePriority.UseBorders = False
        Me.fldIzlazNV.StylePriority.UseFont = False
        Me.fldIzlazNV.StylePriority.UseTextAlignment = False
        Me.fldIzlazNV.Text = "fldIzlazNV"
        Me.fldIzlazNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldIzlaz
        '
        Me.fldIzlaz.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldIzlaz.CanGrow = False
        Me.fldIzlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.fldIzlaz.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(803.2296!, 9.536743E-05!)
        Me.fldIzlaz.Name = "fldIzlaz"
        Me.fldIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIzlaz.SizeF = New System.Drawing.SizeF(42.0!, 13.99999!)
        Me.fldIzlaz.StylePriority.UseBorders = False
        Me.fldIzlaz.StylePriority.UseFont = False
        Me.fldIzlaz.StylePriority.UseTextAlignment = False
        Me.fldIzlaz.Text = "fldIzlaz"
        Me.fldIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel28
        '
        Me.XrLabel28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV", "{0:n2}")})
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(611.2291!, 0.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(48.0!, 13.99999!)
        Me.XrLabel28.StylePriority.UseBorderDashStyle = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel27
        '
        Me.XrLabel27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV", "{0:n2}")})
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(659.229!, 0.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(47.99994!, 14.00001!)
        Me.XrLabel27.StylePriority.UseBorderDashStyle = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel26
        '
        Me.XrLabel26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV", "{0:n2}")})
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(707.2289!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(48.00018!, 14.00002!)
        Me.XrLabel26.StylePriority.UseBorderDashStyle = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "XrLabel26"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUlazNV
        '
        Me.fldUlazNV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUlazNV.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldUlazNV.CanGrow = False
        Me.fldUlazNV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV", "{0:n2}")})
        Me.fldUlazNV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldUlazNV.LocationFloat = New DevExpress.Utils.PointFloat(563.2291!, 0.0!)
        Me.fldUlazNV.Name = "fldUlazNV"
        Me.fldUlazNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlazNV.SizeF = New System.Drawing.SizeF(47.99994!, 14.00001!)
        Me.fldUlazNV.StylePriority.UseBorderDashStyle = False
        Me.fldUlazNV.StylePriority.UseBorders = False
        Me.fldUlazNV.StylePriority.UseFont = False
        Me.fldUlazNV.StylePriority.UseTextAlignment = False
        Me.fldUlazNV.Text = "fldUlazNV"
        Me.fldUlazNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUlaz
        '
        Me.fldUlaz.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldUlaz.CanGrow = False
        Me.fldUlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.fldUlaz.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldUlaz.LocationFloat = New DevExpress.Utils.PointFloat(521.2292!, 9.536743E-05!)
        Me.fldUlaz.Name = "fldUlaz"
        Me.fldUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlaz.SizeF = New System.Drawing.SizeF(42.0!, 13.99999!)
        Me.fldUlaz.StylePriority.UseBorders = False
        Me.fldUlaz.StylePriority.UseFont = False
        Me.fldUlaz.StylePriority.UseTextAlignment = False
        Me.fldUlaz.Text = "fldUlaz"
        Me.fldUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(479.2291!, 6.357829E-05!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(42.0!, 14.0!)
        Me.XrLabel15.StylePriority.UseBorderDashStyle = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPorez
        '
        Me.fldPorez.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPorez.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldPorez.CanGrow = False
        Me.fldPorez.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POREZ", "{0:n2}")})
        Me.fldPorez.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldPorez.LocationFloat = New DevExpress.Utils.PointFloat(437.2292!, 7.947286E-05!)
        Me.fldPorez.Name = "fldPorez"
        Me.fldPorez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorez.SizeF = New System.Drawing.SizeF(42.0!, 14.0!)
        Me.fldPorez.StylePriority.UseBorderDashStyle = False
        Me.fldPorez.StylePriority.UseBorders = False
        Me.fldPorez.StylePriority.UseFont = False
        Me.fldPorez.StylePriority.UseTextAlignment = False
        Me.fldPorez.Text = "fldPorez"
        Me.fldPorez.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVPC
        '
        Me.fldVPC.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldVPC.CanGrow = False
        Me.fldVPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_VPC")})
        Me.fldVPC.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(395.2291!, 0.0!)
        Me.fldVPC.Name = "fldVPC"
        Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVPC.SizeF = New System.Drawing.SizeF(42.0!, 14.0!)
        Me.fldVPC.StylePriority.UseBorderDashStyle = False
        Me.fldVPC.StylePriority.UseBorders = False
        Me.fldVPC.StylePriority.UseFont = False
        Me.fldVPC.StylePriority.UseTextAlignment = False
        Me.fldVPC.Text = "fldVPC"
        Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarza
        '
        Me.fldMarza.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldMarza.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldMarza.CanGrow = False
        Me.fldMarza.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MARZA")})
        Me.fldMarza.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldMarza.LocationFloat = New DevExpress.Utils.PointFloat(353.229!, 6.357829E-05!)
        Me.fldMarza.Name = "fldMarza"
        Me.fldMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarza.SizeF = New System.Drawing.SizeF(42.0!, 14.0!)
        Me.fldMarza.StylePriority.UseBorderDashStyle = False
        Me.fldMarza.StylePriority.UseBorders = False
        Me.fldMarza.StylePriority.UseFont = False
        Me.fldMarza.StylePriority.UseTextAlignment = False
        Me.fldMarza.Text = "fldMarza"
        Me.fldMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldNC
        '
        Me.fldNC.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldNC.CanGrow = False
        Me.fldNC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_NC")})
        Me.fldNC.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldNC.LocationFloat = New DevExpress.Utils.PointFloat(311.2291!, 7.947286E-05!)
        Me.fldNC.Name = "fldNC"
        Me.fldNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNC.SizeF = New System.Drawing.SizeF(42.0!, 14.0!)
        Me.fldNC.StylePriority.UseBorders = False
        Me.fldNC.StylePriority.UseFont = False
        Me.fldNC.StylePriority.UseTextAlignment = False
        Me.fldNC.Text = "fldNC"
        Me.fldNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POPUSTV", "{0:n2}")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(271.229!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(40.0!, 13.99999!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POPUSTPOS", "{0:n2}")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(247.2291!, 6.357829E-05!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(24.0!, 14.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_NALOG")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(219.2291!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(27.99994!, 13.99999!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_VN")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(197.3124!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(21.91675!, 13.99999!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DATDOK", "{0:dd.MM.yy.}")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(161.3747!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(35.93776!, 14.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOK")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(99.3955!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(61.9791!, 14.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.VDNaziv")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(18.00003!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(81.39547!, 14.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RBR")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(18.0!, 14.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.BottomMargin.HeightF = 40.83341!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtSubTitle2, Me.lblValuta, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 76.07483!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtSubTitle2
        '
        Me.txtSubTitle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtSubTitle2.LocationFloat = New DevExpress.Utils.PointFloat(173.9583!, 57.73455!)
        Me.txtSubTitle2.Name = "txtSubTitle2"
        Me.txtSubTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle2.SizeF = New System.Drawing.SizeF(740.0!, 18.34027!)
        Me.txtSubTitle2.StylePriority.UseFont = False
        Me.txtSubTitle2.StylePriority.UseTextAlignment = False
        Me.txtSubTitle2.Text = "txtSubTitle2"
        Me.txtSubTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblValuta
        '
        Me.lblValuta.CanGrow = False
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(964.7505!, 62.07482!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(120.7286!, 14.00001!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "lblValuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblValuta.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 28.99305!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(1085.646!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtTitle.WordWrap = False
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(744.9998!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMPV2, Me.lblPorezV2, Me.lblVPV2, Me.lblMV2, Me.lblKol2, Me.lblNV2, Me.lblNV, Me.lblKol, Me.lblUlaz, Me.lblMPC, Me.lblPorez, Me.lblVPC, Me.lblMarza, Me.lblNC, Me.lblJedinicno, Me.lblPopustIznos, Me.lblPopustPosto, Me.lblPopust, Me.lblDokument, Me.lblNalog, Me.lblVN, Me.lblDatDok, Me.lblDok, Me.lblVDNaziv, Me.lblRBR, Me.lblMV, Me.lblVPV, Me.lblPorezV, Me.lblMPV, Me.lblIzlaz})
        Me.PageHeader.HeightF = 50.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblMPV2
        '
        Me.lblMPV2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPV2.CanGrow = False
        Me.lblMPV2.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblMPV2.LocationFloat = New DevExpress.Utils.PointFloat(1037.48!, 18.0!)
        Me.lblMPV2.Name = "lblMPV2"
        Me.lblMPV2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMPV2.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblMPV2.StylePriority.UseBorders = False
        Me.lblMPV2.StylePriority.UseFont = False
        Me.lblMPV2.StylePriority.UseTextAlignment = False
        Me.lblMPV2.Text = "lblMPV"
        Me.lblMPV2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPorezV2
        '
        Me.lblPorezV2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorezV2.CanGrow = False
        Me.lblPorezV2.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorezV2.LocationFloat = New DevExpress.Utils.PointFloat(989.0634!, 18.0!)
        Me.lblPorezV2.Name = "lblPorezV2"
        Me.lblPorezV2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorezV2.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblPorezV2.StylePriority.UseBorders = False
        Me.lblPorezV2.StylePriority.UseFont = False
        Me.lblPorezV2.StylePriority.UseTextAlignment = False
        Me.lblPorezV2.Text = "lblPorezV"
        Me.lblPorezV2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVPV2
        '
        Me.lblVPV2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVPV2.CanGrow = False
        Me.lblVPV2.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblVPV2.LocationFloat = New DevExpress.Utils.PointFloat(941.0634!, 18.0!)
        Me.lblVPV2.Name = "lblVPV2"
        Me.lblVPV2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVPV2.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblVPV2.StylePriority.UseBorders = False
        Me.lblVPV2.StylePriority.UseFont = False
        Me.lblVPV2.StylePriority.UseTextAlignment = False
        Me.lblVPV2.Text = "lblVPV"
        Me.lblVPV2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMV2
        '
        Me.lblMV2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMV2.CanGrow = False
        Me.lblMV2.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblMV2.LocationFloat = New DevExpress.Utils.PointFloat(893.0635!, 18.0!)
        Me.lblMV2.Name = "lblMV2"
        Me.lblMV2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMV2.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblMV2.StylePriority.UseBorders = False
        Me.lblMV2.StylePriority.UseFont = False
        Me.lblMV2.StylePriority.UseTextAlignment = False
        Me.lblMV2.Text = "lblMV"
        Me.lblMV2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKol2
        '
        Me.lblKol2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKol2.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblKol2.LocationFloat = New DevExpress.Utils.PointFloat(803.2296!, 18.0!)
        Me.lblKol2.Name = "lblKol2"
        Me.lblKol2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKol2.SizeF = New System.Drawing.SizeF(42.0!, 32.0!)
        Me.lblKol2.StylePriority.UseBorders = False
        Me.lblKol2.StylePriority.UseFont = False
        Me.lblKol2.StylePriority.UseTextAlignment = False
        Me.lblKol2.Text = "lblKol"
        Me.lblKol2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNV2
        '
        Me.lblNV2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNV2.CanGrow = False
        Me.lblNV2.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblNV2.LocationFloat = New DevExpress.Utils.PointFloat(845.2296!, 18.0!)
        Me.lblNV2.Name = "lblNV2"
        Me.lblNV2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNV2.SizeF = New System.Drawing.SizeF(47.83386!, 32.0!)
        Me.lblNV2.StylePriority.UseBorders = False
        Me.lblNV2.StylePriority.UseFont = False
        Me.lblNV2.StylePriority.UseTextAlignment = False
        Me.lblNV2.Text = "lblNV"
        Me.lblNV2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNV
        '
        Me.lblNV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNV.CanGrow = False
        Me.lblNV.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblNV.LocationFloat = New DevExpress.Utils.PointFloat(563.2292!, 18.0!)
        Me.lblNV.Name = "lblNV"
        Me.lblNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNV.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblNV.StylePriority.UseBorders = False
        Me.lblNV.StylePriority.UseFont = False
        Me.lblNV.StylePriority.UseTextAlignment = False
        Me.lblNV.Text = "lblNV"
        Me.lblNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKol
        '
        Me.lblKol.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKol.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblKol.LocationFloat = New DevExpress.Utils.PointFloat(521.2292!, 18.0!)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKol.SizeF = New System.Drawing.SizeF(42.0!, 32.0!)
        Me.lblKol.StylePriority.UseBorders = False
        Me.lblKol.StylePriority.UseFont = False
        Me.lblKol.StylePriority.UseTextAlignment = False
        Me.lblKol.Text = "lblKol"
        Me.lblKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblUlaz
        '
        Me.lblUlaz.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblUlaz.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblUlaz.LocationFloat = New DevExpress.Utils.PointFloat(521.2292!, 0.0!)
        Me.lblUlaz.Name = "lblUlaz"
        Me.lblUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUlaz.SizeF = New System.Drawing.SizeF(282.0004!, 18.0!)
        Me.lblUlaz.StylePriority.UseBorders = False
        Me.lblUlaz.StylePriority.UseFont = False
        Me.lblUlaz.StylePriority.UseTextAlignment = False
        Me.lblUlaz.Text = "lblUlaz"
        Me.lblUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMPC
        '
        Me.lblMPC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPC.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblMPC.LocationFloat = New DevExpress.Utils.PointFloat(479.2291!, 18.0!)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMPC.SizeF = New System.Drawing.SizeF(42.0!, 32.0!)
        Me.lblMPC.StylePriority.UseBorders = False
        Me.lblMPC.StylePriority.UseFont = False
        Me.lblMPC.StylePriority.UseTextAlignment = False
        Me.lblMPC.Text = "lblMPC"
        Me.lblMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPorez
        '
        Me.lblPorez.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorez.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorez.LocationFloat = New DevExpress.Utils.PointFloat(437.2292!, 18.0!)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorez.SizeF = New System.Drawing.SizeF(42.0!, 32.0!)
        Me.lblPorez.StylePriority.UseBorders = False
        Me.lblPorez.StylePriority.UseFont = False
        Me.lblPorez.StylePriority.UseTextAlignment = False
        Me.lblPorez.Text = "lblPorez"
        Me.lblPorez.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVPC
        '
        Me.lblVPC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVPC.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblVPC.LocationFloat = New DevExpress.Utils.PointFloat(395.2291!, 18.0!)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVPC.SizeF = New System.Drawing.SizeF(42.0!, 32.0!)
        Me.lblVPC.StylePriority.UseBorders = False
        Me.lblVPC.StylePriority.UseFont = False
        Me.lblVPC.StylePriority.UseTextAlignment = False
        Me.lblVPC.Text = "lblVPC"
        Me.lblVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMarza
        '
        Me.lblMarza.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMarza.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblMarza.LocationFloat = New DevExpress.Utils.PointFloat(353.2291!, 18.0!)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarza.SizeF = New System.Drawing.SizeF(42.0!, 32.0!)
        Me.lblMarza.StylePriority.UseBorders = False
        Me.lblMarza.StylePriority.UseFont = False
        Me.lblMarza.StylePriority.UseTextAlignment = False
        Me.lblMarza.Text = "lblMarza"
        Me.lblMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNC
        '
        Me.lblNC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNC.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblNC.LocationFloat = New DevExpress.Utils.PointFloat(311.2291!, 18.0!)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNC.SizeF = New System.Drawing.SizeF(42.0!, 32.0!)
        Me.lblNC.StylePriority.UseBorders = False
        Me.lblNC.StylePriority.UseFont = False
        Me.lblNC.StylePriority.UseTextAlignment = False
        Me.lblNC.Text = "lblNC"
        Me.lblNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJedinicno
        '
        Me.lblJedinicno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblJedinicno.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblJedinicno.LocationFloat = New DevExpress.Utils.PointFloat(311.2291!, 0.0!)
        Me.lblJedinicno.Name = "lblJedinicno"
        Me.lblJedinicno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJedinicno.SizeF = New System.Drawing.SizeF(210.0001!, 18.0!)
        Me.lblJedinicno.StylePriority.UseBorders = False
        Me.lblJedinicno.StylePriority.UseFont = False
        Me.lblJedinicno.StylePriority.UseTextAlignment = False
        Me.lblJedinicno.Text = "lblJedinicno"
        Me.lblJedinicno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPopustIznos
        '
        Me.lblPopustIznos.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPopustIznos.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblPopustIznos.LocationFloat = New DevExpress.Utils.PointFloat(271.229!, 18.0!)
        Me.lblPopustIznos.Name = "lblPopustIznos"
        Me.lblPopustIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopustIznos.SizeF = New System.Drawing.SizeF(40.0!, 32.0!)
        Me.lblPopustIznos.StylePriority.UseBorders = False
        Me.lblPopustIznos.StylePriority.UseFont = False
        Me.lblPopustIznos.StylePriority.UseTextAlignment = False
        Me.lblPopustIznos.Text = "lblPopustIznos"
        Me.lblPopustIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPopustPosto
        '
        Me.lblPopustPosto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPopustPosto.CanGrow = False
        Me.lblPopustPosto.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblPopustPosto.LocationFloat = New DevExpress.Utils.PointFloat(247.2291!, 18.0!)
        Me.lblPopustPosto.Name = "lblPopustPosto"
        Me.lblPopustPosto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopustPosto.SizeF = New System.Drawing.SizeF(24.0!, 32.0!)
        Me.lblPopustPosto.StylePriority.UseBorders = False
        Me.lblPopustPosto.StylePriority.UseFont = False
        Me.lblPopustPosto.StylePriority.UseTextAlignment = False
        Me.lblPopustPosto.Text = "lblPopustPosto"
        Me.lblPopustPosto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPopust
        '
        Me.lblPopust.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblPopust.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblPopust.LocationFloat = New DevExpress.Utils.PointFloat(247.2291!, 0.0!)
        Me.lblPopust.Name = "lblPopust"
        Me.lblPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopust.SizeF = New System.Drawing.SizeF(63.99991!, 18.0!)
        Me.lblPopust.StylePriority.UseBorders = False
        Me.lblPopust.StylePriority.UseFont = False
        Me.lblPopust.StylePriority.UseTextAlignment = False
        Me.lblPopust.Text = "lblPopust"
        Me.lblPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDokument
        '
        Me.lblDokument.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblDokument.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblDokument.LocationFloat = New DevExpress.Utils.PointFloat(18.00003!, 0.0!)
        Me.lblDokument.Name = "lblDokument"
        Me.lblDokument.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDokument.SizeF = New System.Drawing.SizeF(229.2291!, 18.0!)
        Me.lblDokument.StylePriority.UseBorders = False
        Me.lblDokument.StylePriority.UseFont = False
        Me.lblDokument.StylePriority.UseTextAlignment = False
        Me.lblDokument.Text = "lblDokument"
        Me.lblDokument.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNalog
        '
        Me.lblNalog.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNalog.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblNalog.LocationFloat = New DevExpress.Utils.PointFloat(219.2291!, 18.0!)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNalog.SizeF = New System.Drawing.SizeF(28.0!, 32.0!)
        Me.lblNalog.StylePriority.UseBorders = False
        Me.lblNalog.StylePriority.UseFont = False
        Me.lblNalog.StylePriority.UseTextAlignment = False
        Me.lblNalog.Text = "lblNalog"
        Me.lblNalog.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVN
        '
        Me.lblVN.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVN.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblVN.LocationFloat = New DevExpress.Utils.PointFloat(197.3127!, 18.0!)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVN.SizeF = New System.Drawing.SizeF(21.91653!, 32.0!)
        Me.lblVN.StylePriority.UseBorders = False
        Me.lblVN.StylePriority.UseFont = False
        Me.lblVN.StylePriority.UseTextAlignment = False
        Me.lblVN.Text = "lblVN"
        Me.lblVN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDatDok
        '
        Me.lblDatDok.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatDok.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatDok.LocationFloat = New DevExpress.Utils.PointFloat(161.3752!, 18.0!)
        Me.lblDatDok.Name = "lblDatDok"
        Me.lblDatDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatDok.SizeF = New System.Drawing.SizeF(35.93753!, 32.0!)
        Me.lblDatDok.StylePriority.UseBorders = False
        Me.lblDatDok.StylePriority.UseFont = False
        Me.lblDatDok.StylePriority.UseTextAlignment = False
        Me.lblDatDok.Text = "lblDatDok"
        Me.lblDatDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDok
        '
        Me.lblDok.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDok.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblDok.LocationFloat = New DevExpress.Utils.PointFloat(99.396!, 18.0!)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDok.SizeF = New System.Drawing.SizeF(61.9791!, 32.0!)
        Me.lblDok.StylePriority.UseBorders = False
        Me.lblDok.StylePriority.UseFont = False
        Me.lblDok.StylePriority.UseTextAlignment = False
        Me.lblDok.Text = "lblDok"
        Me.lblDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVDNaziv
        '
        Me.lblVDNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVDNaziv.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblVDNaziv.LocationFloat = New DevExpress.Utils.PointFloat(18.00003!, 18.0!)
        Me.lblVDNaziv.Name = "lblVDNaziv"
        Me.lblVDNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVDNaziv.SizeF = New System.Drawing.SizeF(81.39547!, 32.0!)
        Me.lblVDNaziv.StylePriority.UseBorders = False
        Me.lblVDNaziv.StylePriority.UseFont = False
        Me.lblVDNaziv.StylePriority.UseTextAlignment = False
        Me.lblVDNaziv.Text = "lblVDNaziv"
        Me.lblVDNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBR
        '
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(18.0!, 50.0!)
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "lblRBR"
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMV
        '
        Me.lblMV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMV.CanGrow = False
        Me.lblMV.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblMV.LocationFloat = New DevExpress.Utils.PointFloat(611.2293!, 18.0!)
        Me.lblMV.Name = "lblMV"
        Me.lblMV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMV.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblMV.StylePriority.UseBorders = False
        Me.lblMV.StylePriority.UseFont = False
        Me.lblMV.StylePriority.UseTextAlignment = False
        Me.lblMV.Text = "lblMV"
        Me.lblMV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVPV
        '
        Me.lblVPV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVPV.CanGrow = False
        Me.lblVPV.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblVPV.LocationFloat = New DevExpress.Utils.PointFloat(659.2294!, 18.0!)
        Me.lblVPV.Name = "lblVPV"
        Me.lblVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVPV.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblVPV.StylePriority.UseBorders = False
        Me.lblVPV.StylePriority.UseFont = False
        Me.lblVPV.StylePriority.UseTextAlignment = False
        Me.lblVPV.Text = "lblVPV"
        Me.lblVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPorezV
        '
        Me.lblPorezV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorezV.CanGrow = False
        Me.lblPorezV.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorezV.LocationFloat = New DevExpress.Utils.PointFloat(707.2295!, 18.0!)
        Me.lblPorezV.Name = "lblPorezV"
        Me.lblPorezV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorezV.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblPorezV.StylePriority.UseBorders = False
        Me.lblPorezV.StylePriority.UseFont = False
        Me.lblPorezV.StylePriority.UseTextAlignment = False
        Me.lblPorezV.Text = "lblPorezV"
        Me.lblPorezV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMPV
        '
        Me.lblMPV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPV.CanGrow = False
        Me.lblMPV.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblMPV.LocationFloat = New DevExpress.Utils.PointFloat(755.2296!, 18.0!)
        Me.lblMPV.Name = "lblMPV"
        Me.lblMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMPV.SizeF = New System.Drawing.SizeF(48.0!, 32.0!)
        Me.lblMPV.StylePriority.UseBorders = False
        Me.lblMPV.StylePriority.UseFont = False
        Me.lblMPV.StylePriority.UseTextAlignment = False
        Me.lblMPV.Text = "lblMPV"
        Me.lblMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIzlaz
        '
        Me.lblIzlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblIzlaz.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.lblIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(803.2296!, 0.0!)
        Me.lblIzlaz.Name = "lblIzlaz"
        Me.lblIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzlaz.SizeF = New System.Drawing.SizeF(282.2495!, 18.0!)
        Me.lblIzlaz.StylePriority.UseBorders = False
        Me.lblIzlaz.StylePriority.UseFont = False
        Me.lblIzlaz.StylePriority.UseTextAlignment = False
        Me.lblIzlaz.Text = "lblIzlaz"
        Me.lblIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtUser, Me.XrPageInfo1, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(612.563!, 6.357829E-05!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(472.9167!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(468.9999!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(143.5635!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(468.9999!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldSumIzlaz, Me.fldSumIzlazNV, Me.XrLabel39, Me.fldSumIzlazVPV, Me.XrLabel41, Me.fldSumIzlazMPV, Me.fldSumUlaz, Me.fldSumUlazNV, Me.XrLabel21, Me.fldSumUlazVPV, Me.XrLabel35, Me.fldSumUlazMPV, Me.XrLabel18, Me.XrLabel17, Me.lblUkupno})
        Me.ReportFooter.HeightF = 29.85433!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'fldSumIzlaz
        '
        Me.fldSumIzlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumIzlaz.CanGrow = False
        Me.fldSumIzlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.fldSumIzlaz.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(803.2292!, 0.0001271566!)
        Me.fldSumIzlaz.Name = "fldSumIzlaz"
        Me.fldSumIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumIzlaz.SizeF = New System.Drawing.SizeF(42.0!, 13.99997!)
        Me.fldSumIzlaz.StylePriority.UseBorders = False
        Me.fldSumIzlaz.StylePriority.UseFont = False
        Me.fldSumIzlaz.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumIzlaz.Summary = XrSummary1
        Me.fldSumIzlaz.Text = "fldSumIzlaz"
        Me.fldSumIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumIzlazNV
        '
        Me.fldSumIzlazNV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumIzlazNV.CanGrow = False
        Me.fldSumIzlazNV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV")})
        Me.fldSumIzlazNV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumIzlazNV.LocationFloat = New DevExpress.Utils.PointFloat(845.2296!, 0.0001271566!)
        Me.fldSumIzlazNV.Name = "fldSumIzlazNV"
        Me.fldSumIzlazNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumIzlazNV.SizeF = New System.Drawing.SizeF(47.83386!, 13.99998!)
        Me.fldSumIzlazNV.StylePriority.UseBorders = False
        Me.fldSumIzlazNV.StylePriority.UseFont = False
        Me.fldSumIzlazNV.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumIzlazNV.Summary = XrSummary2
        Me.fldSumIzlazNV.Text = "fldSumIzlazNV"
        Me.fldSumIzlazNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel39
        '
        Me.XrLabel39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMARZAV")})
        Me.XrLabel39.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(893.0635!, 0.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(48.0!, 13.99997!)
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel39.Summary = XrSummary3
        Me.XrLabel39.Text = "XrLabel39"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumIzlazVPV
        '
        Me.fldSumIzlazVPV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumIzlazVPV.CanGrow = False
        Me.fldSumIzlazVPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZVPV")})
        Me.fldSumIzlazVPV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumIzlazVPV.LocationFloat = New DevExpress.Utils.PointFloat(941.0634!, 0.0001271566!)
        Me.fldSumIzlazVPV.Name = "fldSumIzlazVPV"
        Me.fldSumIzlazVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumIzlazVPV.SizeF = New System.Drawing.SizeF(48.0!, 13.99997!)
        Me.fldSumIzlazVPV.StylePriority.UseBorders = False
        Me.fldSumIzlazVPV.StylePriority.UseFont = False
        Me.fldSumIzlazVPV.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumIzlazVPV.Summary = XrSummary4
        Me.fldSumIzlazVPV.Text = "fldSumIzlazVPV"
        Me.fldSumIzlazVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel41
        '
        Me.XrLabel41.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZPOREZV")})
        Me.XrLabel41.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(989.0634!, 0.0001271566!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(48.00012!, 13.99997!)
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel41.Summary = XrSummary5
        Me.XrLabel41.Text = "XrLabel41"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumIzlazMPV
        '
        Me.fldSumIzlazMPV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumIzlazMPV.CanGrow = False
        Me.fldSumIzlazMPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMPV")})
        Me.fldSumIzlazMPV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumIzlazMPV.LocationFloat = New DevExpress.Utils.PointFloat(1037.479!, 0.0!)
        Me.fldSumIzlazMPV.Name = "fldSumIzlazMPV"
        Me.fldSumIzlazMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumIzlazMPV.SizeF = New System.Drawing.SizeF(47.99976!, 13.99997!)
        Me.fldSumIzlazMPV.StylePriority.UseBorders = False
        Me.fldSumIzlazMPV.StylePriority.UseFont = False
        Me.fldSumIzlazMPV.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumIzlazMPV.Summary = XrSummary6
        Me.fldSumIzlazMPV.Text = "fldSumIzlazMPV"
        Me.fldSumIzlazMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumUlaz
        '
        Me.fldSumUlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumUlaz.CanGrow = False
        Me.fldSumUlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.fldSumUlaz.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumUlaz.LocationFloat = New DevExpress.Utils.PointFloat(521.2292!, 0.0!)
        Me.fldSumUlaz.Name = "fldSumUlaz"
        Me.fldSumUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumUlaz.SizeF = New System.Drawing.SizeF(42.0!, 14.00001!)
        Me.fldSumUlaz.StylePriority.UseBorders = False
        Me.fldSumUlaz.StylePriority.UseFont = False
        Me.fldSumUlaz.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumUlaz.Summary = XrSummary7
        Me.fldSumUlaz.Text = "fldSumUlaz"
        Me.fldSumUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumUlazNV
        '
        Me.fldSumUlazNV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumUlazNV.CanGrow = False
        Me.fldSumUlazNV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.fldSumUlazNV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumUlazNV.LocationFloat = New DevExpress.Utils.PointFloat(563.2286!, 0.0!)
        Me.fldSumUlazNV.Name = "fldSumUlazNV"
        Me.fldSumUlazNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumUlazNV.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.fldSumUlazNV.StylePriority.UseBorders = False
        Me.fldSumUlazNV.StylePriority.UseFont = False
        Me.fldSumUlazNV.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumUlazNV.Summary = XrSummary8
        Me.fldSumUlazNV.Text = "fldSumUlazNV"
        Me.fldSumUlazNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV")})
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(611.2286!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(48.00031!, 14.00001!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel21.Summary = XrSummary9
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumUlazVPV
        '
        Me.fldSumUlazVPV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumUlazVPV.CanGrow = False
        Me.fldSumUlazVPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV")})
        Me.fldSumUlazVPV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumUlazVPV.LocationFloat = New DevExpress.Utils.PointFloat(659.2289!, 0.0!)
        Me.fldSumUlazVPV.Name = "fldSumUlazVPV"
        Me.fldSumUlazVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumUlazVPV.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.fldSumUlazVPV.StylePriority.UseBorders = False
        Me.fldSumUlazVPV.StylePriority.UseFont = False
        Me.fldSumUlazVPV.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumUlazVPV.Summary = XrSummary10
        Me.fldSumUlazVPV.Text = "fldSumUlazVPV"
        Me.fldSumUlazVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV")})
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(707.2289!, 0.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel35.Summary = XrSummary11
        Me.XrLabel35.Text = "XrLabel35"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumUlazMPV
        '
        Me.fldSumUlazMPV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumUlazMPV.CanGrow = False
        Me.fldSumUlazMPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV")})
        Me.fldSumUlazMPV.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.fldSumUlazMPV.LocationFloat = New DevExpress.Utils.PointFloat(755.2291!, 9.536743E-05!)
        Me.fldSumUlazMPV.Name = "fldSumUlazMPV"
        Me.fldSumUlazMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumUlazMPV.SizeF = New System.Drawing.SizeF(48.00024!, 14.00001!)
        Me.fldSumUlazMPV.StylePriority.UseBorders = False
        Me.fldSumUlazMPV.StylePriority.UseFont = False
        Me.fldSumUlazMPV.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumUlazMPV.Summary = XrSummary12
        Me.fldSumUlazMPV.Text = "fldSumUlazMPV"
        Me.fldSumUlazMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(311.2291!, 9.536743E-05!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(210.0001!, 14.00001!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POPUSTV")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(247.229!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(64.00003!, 14.0!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel17.Summary = XrSummary13
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUkupno
        '
        Me.lblUkupno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(247.2291!, 14.0!)
        Me.lblUkupno.StylePriority.UseBorders = False
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        Me.lblUkupno.Text = "lblUkupno"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel42, Me.XrLabel43, Me.XrLabel44, Me.XrLabel45, Me.XrLabel46, Me.XrLabel47, Me.XrLabel48, Me.XrLabel49, Me.XrLabel50, Me.XrLabel51, Me.XrLabel52, Me.XrLabel53, Me.XrLabel54, Me.XrLabel55, Me.XrLabel9, Me.XrLabel11})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 14.00003!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel42
        '
        Me.XrLabel42.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POPUSTV")})
        Me.XrLabel42.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(247.229!, 0.0!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(64.00003!, 14.0!)
        Me.XrLabel42.StylePriority.UseBorders = False
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        XrSummary14.FormatString = "{0:n2}"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel42.Summary = XrSummary14
        Me.XrLabel42.Text = "XrLabel42"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel43
        '
        Me.XrLabel43.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel43.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(311.2291!, 0.0!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(210.0001!, 14.00001!)
        Me.XrLabel43.StylePriority.UseBorders = False
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel44
        '
        Me.XrLabel44.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel44.CanGrow = False
        Me.XrLabel44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV")})
        Me.XrLabel44.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(755.2291!, 0.0!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(48.00024!, 14.00001!)
        Me.XrLabel44.StylePriority.UseBorders = False
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel44.Summary = XrSummary15
        Me.XrLabel44.Text = "XrLabel44"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel45
        '
        Me.XrLabel45.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel45.CanGrow = False
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV")})
        Me.XrLabel45.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(707.2289!, 0.0!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel45.Summary = XrSummary16
        Me.XrLabel45.Text = "XrLabel45"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel46
        '
        Me.XrLabel46.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV")})
        Me.XrLabel46.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(659.2289!, 0.0!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        XrSummary17.FormatString = "{0:n2}"
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel46.Summary = XrSummary17
        Me.XrLabel46.Text = "XrLabel46"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel47
        '
        Me.XrLabel47.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV")})
        Me.XrLabel47.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(611.2286!, 0.0!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(48.00031!, 14.00001!)
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        XrSummary18.FormatString = "{0:n2}"
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel47.Summary = XrSummary18
        Me.XrLabel47.Text = "XrLabel47"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.XrLabel48.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(563.2286!, 0.0!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        XrSummary19.FormatString = "{0:n2}"
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel48.Summary = XrSummary19
        Me.XrLabel48.Text = "XrLabel48"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(521.2292!, 0.0!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(42.0!, 14.00001!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        XrSummary20.FormatString = "{0:n2}"
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel49.Summary = XrSummary20
        Me.XrLabel49.Text = "XrLabel49"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel50
        '
        Me.XrLabel50.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMPV")})
        Me.XrLabel50.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(1037.479!, 0.0!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(47.99976!, 13.99997!)
        Me.XrLabel50.StylePriority.UseBorders = False
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        XrSummary21.FormatString = "{0:n2}"
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel50.Summary = XrSummary21
        Me.XrLabel50.Text = "XrLabel50"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel51
        '
        Me.XrLabel51.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel51.CanGrow = False
        Me.XrLabel51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZPOREZV")})
        Me.XrLabel51.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(989.0635!, 0.0!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(48.00012!, 13.99997!)
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        XrSummary22.FormatString = "{0:n2}"
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel51.Summary = XrSummary22
        Me.XrLabel51.Text = "XrLabel51"
        Me.XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel52
        '
        Me.XrLabel52.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZVPV")})
        Me.XrLabel52.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(941.0634!, 0.0!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(48.0!, 13.99997!)
        Me.XrLabel52.StylePriority.UseBorders = False
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        XrSummary23.FormatString = "{0:n2}"
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel52.Summary = XrSummary23
        Me.XrLabel52.Text = "XrLabel52"
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel53
        '
        Me.XrLabel53.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel53.CanGrow = False
        Me.XrLabel53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMARZAV")})
        Me.XrLabel53.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(893.0635!, 0.0!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(48.0!, 13.99997!)
        Me.XrLabel53.StylePriority.UseBorders = False
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.StylePriority.UseTextAlignment = False
        XrSummary24.FormatString = "{0:n2}"
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel53.Summary = XrSummary24
        Me.XrLabel53.Text = "XrLabel53"
        Me.XrLabel53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel54
        '
        Me.XrLabel54.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel54.CanGrow = False
        Me.XrLabel54.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV")})
        Me.XrLabel54.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(845.2296!, 0.0!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(47.83386!, 13.99998!)
        Me.XrLabel54.StylePriority.UseBorders = False
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        XrSummary25.FormatString = "{0:n2}"
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel54.Summary = XrSummary25
        Me.XrLabel54.Text = "XrLabel54"
        Me.XrLabel54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel55
        '
        Me.XrLabel55.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.XrLabel55.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(803.2292!, 0.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(42.0!, 13.99997!)
        Me.XrLabel55.StylePriority.UseBorders = False
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        XrSummary26.FormatString = "{0:n2}"
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel55.Summary = XrSummary26
        Me.XrLabel55.Text = "XrLabel55"
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(61.37505!, 13.99986!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(61.37514!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(185.854!, 13.99997!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel13, Me.XrLabel14, Me.XrLabel16, Me.XrLabel19, Me.XrLabel20, Me.XrLabel22, Me.XrLabel23, Me.XrLabel24, Me.XrLabel25, Me.XrLabel29, Me.XrLabel36, Me.XrLabel37, Me.XrLabel38, Me.XrLabel40, Me.XrLabel12, Me.XrLabel10})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMZ_SKLADISTE", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 14.00003!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POPUSTV")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(247.229!, 0.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(64.00003!, 14.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        XrSummary27.FormatString = "{0:n2}"
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel13.Summary = XrSummary27
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(311.2291!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(210.0001!, 14.00001!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(755.2291!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(48.00024!, 14.00001!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary28.FormatString = "{0:n2}"
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel16.Summary = XrSummary28
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(707.2289!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary29.FormatString = "{0:n2}"
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel19.Summary = XrSummary29
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(659.2289!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        XrSummary30.FormatString = "{0:n2}"
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel20.Summary = XrSummary30
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV")})
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(611.2286!, 0.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(48.00031!, 14.00001!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        XrSummary31.FormatString = "{0:n2}"
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel22.Summary = XrSummary31
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel23.CanGrow = False
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(563.2286!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(47.99994!, 14.00003!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        XrSummary32.FormatString = "{0:n2}"
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel23.Summary = XrSummary32
        Me.XrLabel23.Text = "XrLabel23"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.CanGrow = False
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(521.2292!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(42.0!, 14.00001!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        XrSummary33.FormatString = "{0:n2}"
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel24.Summary = XrSummary33
        Me.XrLabel24.Text = "XrLabel24"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMPV")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(1037.479!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(47.99976!, 13.99997!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary34.FormatString = "{0:n2}"
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel25.Summary = XrSummary34
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZPOREZV")})
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(989.0635!, 3.099442E-05!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(48.00012!, 13.99997!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        XrSummary35.FormatString = "{0:n2}"
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel29.Summary = XrSummary35
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel36
        '
        Me.XrLabel36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZVPV")})
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(941.0634!, 3.099442E-05!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(48.0!, 13.99997!)
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        XrSummary36.FormatString = "{0:n2}"
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel36.Summary = XrSummary36
        Me.XrLabel36.Text = "XrLabel36"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel37
        '
        Me.XrLabel37.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMARZAV")})
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(893.0635!, 0.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(48.0!, 13.99997!)
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        XrSummary37.FormatString = "{0:n2}"
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel37.Summary = XrSummary37
        Me.XrLabel37.Text = "XrLabel37"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel38
        '
        Me.XrLabel38.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV")})
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(845.2296!, 3.099442E-05!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(47.83386!, 13.99998!)
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        XrSummary38.FormatString = "{0:n2}"
        XrSummary38.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel38.Summary = XrSummary38
        Me.XrLabel38.Text = "XrLabel38"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel40
        '
        Me.XrLabel40.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel40.CanGrow = False
        Me.XrLabel40.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.XrLabel40.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(803.2292!, 3.099442E-05!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(42.0!, 13.99997!)
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        XrSummary39.FormatString = "{0:n2}"
        XrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel40.Summary = XrSummary39
        Me.XrLabel40.Text = "XrLabel40"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.SKL_NAZIV")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(61.37505!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(185.854!, 14.00001!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_SKLADISTE")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(61.37505!, 13.99988!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFooter1})
        Me.GroupFooter1.HeightF = 6.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblFooter1
        '
        Me.lblFooter1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblFooter1.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 0.0!)
        Me.lblFooter1.Name = "lblFooter1"
        Me.lblFooter1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooter1.SizeF = New System.Drawing.SizeF(1085.479!, 6.0!)
        Me.lblFooter1.StylePriority.UseBorders = False
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFooter2})
        Me.GroupFooter2.HeightF = 6.0!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'lblFooter2
        '
        Me.lblFooter2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblFooter2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblFooter2.Name = "lblFooter2"
        Me.lblFooter2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooter2.SizeF = New System.Drawing.SizeF(1085.479!, 6.0!)
        Me.lblFooter2.StylePriority.UseBorders = False
        '
        'RMKartice
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1, Me.GroupFooter2})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HorizontalContentSplitting = DevExpress.XtraPrinting.HorizontalContentSplitting.Smart
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 41)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
