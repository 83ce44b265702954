Partial Class RMPrijenosnicaKalkReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldZavisniV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldZavTR = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorezV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorez = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRok = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblZavTR = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKataloski = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaSkladista = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaSkladiste = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblZavTRP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKataloskiP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBRP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicinaP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarzaP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblZT = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldZavisniSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorezVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblPrimio = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPredao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKreirao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMasa = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldZavisniV, Me.fldZavTR, Me.fldVPV, Me.fldVPC, Me.fldMPV, Me.fldPorezV, Me.fldMarzaV, Me.fldNV, Me.fldMPC, Me.fldMarza, Me.fldPorez, Me.fldNC, Me.fldKolicina, Me.fldNaziv, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.fldRok})
        Me.Detail.HeightF = 34.00002!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldZavisniV
        '
        Me.fldZavisniV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldZavisniV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldZavisniV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldZavisniV.CanGrow = False
        Me.fldZavisniV.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldZavisniV.LocationFloat = New DevExpress.Utils.PointFloat(272.5!, 0.0!)
        Me.fldZavisniV.Name = "fldZavisniV"
        Me.fldZavisniV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldZavisniV.SizeF = New System.Drawing.SizeF(34.49994!, 34.00001!)
        Me.fldZavisniV.StylePriority.UseBorderDashStyle = False
        Me.fldZavisniV.StylePriority.UseBorders = False
        Me.fldZavisniV.StylePriority.UseFont = False
        Me.fldZavisniV.StylePriority.UseTextAlignment = False
        Me.fldZavisniV.Text = "fldZavisniV"
        Me.fldZavisniV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldZavTR
        '
        Me.fldZavTR.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldZavTR.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldZavTR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldZavTR.CanGrow = False
        Me.fldZavTR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ZAVISNI_NIV")})
        Me.fldZavTR.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldZavTR.LocationFloat = New DevExpress.Utils.PointFloat(272.5!, 3.814697E-06!)
        Me.fldZavTR.Name = "fldZavTR"
        Me.fldZavTR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldZavTR.SizeF = New System.Drawing.SizeF(26.97916!, 17.0!)
        Me.fldZavTR.StylePriority.UseBorderDashStyle = False
        Me.fldZavTR.StylePriority.UseBorders = False
        Me.fldZavTR.StylePriority.UseFont = False
        Me.fldZavTR.StylePriority.UseTextAlignment = False
        Me.fldZavTR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldZavTR.Visible = False
        '
        'fldVPV
        '
        Me.fldVPV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldVPV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldVPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldVPV.CanGrow = False
        Me.fldVPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZVPV", "{0:n2}")})
        Me.fldVPV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVPV.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 17.00001!)
        Me.fldVPV.Name = "fldVPV"
        Me.fldVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVPV.SizeF = New System.Drawing.SizeF(75.99994!, 17.0!)
        Me.fldVPV.StylePriority.UseBorderDashStyle = False
        Me.fldVPV.StylePriority.UseBorders = False
        Me.fldVPV.StylePriority.UseFont = False
        Me.fldVPV.StylePriority.UseTextAlignment = False
        Me.fldVPV.Text = "fldVPV"
        Me.fldVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldVPC
        '
        Me.fldVPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladVPC", "{0:n2}")})
        Me.fldVPC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(585.0001!, 0.0!)
        Me.fldVPC.Name = "fldVPC"
        Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVPC.SizeF = New System.Drawing.SizeF(75.99994!, 17.0!)
        Me.fldVPC.StylePriority.UseFont = False
        Me.fldVPC.StylePriority.UseTextAlignment = False
        Me.fldVPC.Text = "fldVPC"
        Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMPV
        '
        Me.fldMPV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldMPV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldMPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldMPV.CanGrow = False
        Me.fldMPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMPV", "{0:n2}")})
        Me.fldMPV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMPV.LocationFloat = New DevExpress.Utils.PointFloat(661.0!, 17.00001!)
        Me.fldMPV.Name = "fldMPV"
        Me.fldMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPV.SizeF = New System.Drawing.SizeF(76.0!, 17.0!)
        Me.fldMPV.StylePriority.UseBorderDashStyle = False
        Me.fldMPV.StylePriority.UseBorders = False
        Me.fldMPV.StylePriority.UseFont = False
        Me.fldMPV.StylePriority.UseTextAlignment = False
        Me.fldMPV.Text = "fldMPV"
        Me.fldMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldPorezV
        '
        Me.fldPorezV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldPorezV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPorezV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldPorezV.CanGrow = False
        Me.fldPorezV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZPOREZV", "{0:n2}")})
        Me.fldPorezV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPorezV.LocationFloat = New DevExpress.Utils.PointFloat(527.0!, 17.00001!)
        Me.fldPorezV.Name = "fldPorezV"
        Me.fldPorezV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorezV.SizeF = New System.Drawing.SizeF(58.0!, 17.0!)
        Me.fldPorezV.StylePriority.UseBorderDashStyle = False
        Me.fldPorezV.StylePriority.UseBorders = False
        Me.fldPorezV.StylePriority.UseFont = False
        Me.fldPorezV.StylePriority.UseTextAlignment = False
        Me.fldPorezV.Text = "fldPorezV"
        Me.fldPorezV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMarzaV
        '
        Me.fldMarzaV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldMarzaV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldMarzaV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldMarzaV.CanGrow = False
        Me.fldMarzaV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMARZAV", "{0:n2}")})
        Me.fldMarzaV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMarzaV.LocationFloat = New DevExpress.Utils.PointFloat(454.9999!, 17.00001!)
        Me.fldMarzaV.Name = "fldMarzaV"
        Me.fldMarzaV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaV.SizeF = New System.Drawing.SizeF(72.0!, 17.0!)
        Me.fldMarzaV.StylePriority.UseBorderDashStyle = False
        Me.fldMarzaV.StylePriority.UseBorders = False
        Me.fldMarzaV.StylePriority.UseFont = False
        Me.fldMarzaV.StylePriority.UseTextAlignment = False
        Me.fldMarzaV.Text = "fldMarzaV"
        Me.fldMarzaV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNV
        '
        Me.fldNV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldNV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldNV.CanGrow = False
        Me.fldNV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZNV", "{0:n2}")})
        Me.fldNV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNV.LocationFloat = New DevExpress.Utils.PointFloat(378.9999!, 17.00001!)
        Me.fldNV.Name = "fldNV"
        Me.fldNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNV.SizeF = New System.Drawing.SizeF(76.0!, 17.0!)
        Me.fldNV.StylePriority.UseBorderDashStyle = False
        Me.fldNV.StylePriority.UseBorders = False
        Me.fldNV.StylePriority.UseFont = False
        Me.fldNV.StylePriority.UseTextAlignment = False
        Me.fldNV.Text = "fldNV"
        Me.fldNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMPC
        '
        Me.fldMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladMPC", "{0:n2}")})
        Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(661.0!, 0.0!)
        Me.fldMPC.Name = "fldMPC"
        Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPC.SizeF = New System.Drawing.SizeF(76.0!, 17.0!)
        Me.fldMPC.StylePriority.UseFont = False
        Me.fldMPC.StylePriority.UseTextAlignment = False
        Me.fldMPC.Text = "fldMPC"
        Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMarza
        '
        Me.fldMarza.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladMarza", "{0:n2}")})
        Me.fldMarza.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMarza.LocationFloat = New DevExpress.Utils.PointFloat(455.0!, 0.0!)
        Me.fldMarza.Name = "fldMarza"
        Me.fldMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarza.SizeF = New System.Drawing.SizeF(72.0!, 17.0!)
        Me.fldMarza.StylePriority.UseFont = False
        Me.fldMarza.StylePriority.UseTextAlignment = False
        Me.fldMarza.Text = "fldMarza"
        Me.fldMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldPorez
        '
        Me.fldPorez.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladPorez", "{0:n2}")})
        Me.fldPorez.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPorez.LocationFloat = New DevExpress.Utils.PointFloat(526.9999!, 0.0!)
        Me.fldPorez.Name = "fldPorez"
        Me.fldPorez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorez.SizeF = New System.Drawing.SizeF(58.00006!, 17.0!)
        Me.fldPorez.StylePriority.UseFont = False
        Me.fldPorez.StylePriority.UseTextAlignment = False
        Me.fldPorez.Text = "fldPorez"
        Me.fldPorez.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNC
        '
        Me.fldNC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladNC", "{0:n2}")})
        Me.fldNC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNC.LocationFloat = New DevExpress.Utils.PointFloat(379.0!, 0.0!)
        Me.fldNC.Name = "fldNC"
        Me.fldNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNC.SizeF = New System.Drawing.SizeF(76.0!, 17.0!)
        Me.fldNC.StylePriority.UseFont = False
        Me.fldNC.StylePriority.UseTextAlignment = False
        Me.fldNC.Text = "fldNC"
        Me.fldNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicina
        '
        Me.fldKolicina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldKolicina.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKolicina.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldKolicina.CanGrow = False
        Me.fldKolicina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZ", "{0:n2}")})
        Me.fldKolicina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKolicina.LocationFloat = New DevExpress.Utils.PointFloat(306.9999!, 3.814697E-06!)
        Me.fldKolicina.Name = "fldKolicina"
        Me.fldKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicina.SizeF = New System.Drawing.SizeF(72.0!, 17.00001!)
        Me.fldKolicina.StylePriority.UseBorderDashStyle = False
        Me.fldKolicina.StylePriority.UseBorders = False
        Me.fldKolicina.StylePriority.UseFont = False
        Me.fldKolicina.StylePriority.UseTextAlignment = False
        Me.fldKolicina.Text = "fldKolicina"
        Me.fldKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNaziv
        '
        Me.fldNaziv.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldNaziv.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldNaziv.CanGrow = False
        Me.fldNaziv.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNaziv.LocationFloat = New DevExpress.Utils.PointFloat(107.5624!, 3.814697E-06!)
        Me.fldNaziv.Name = "fldNaziv"
        Me.fldNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNaziv.SizeF = New System.Drawing.SizeF(164.9376!, 34.00001!)
        Me.fldNaziv.StylePriority.UseBorderDashStyle = False
        Me.fldNaziv.StylePriority.UseBorders = False
        Me.fldNaziv.StylePriority.UseFont = False
        Me.fldNaziv.Text = "[ART_NAZIV] ([ART_JM]) [RMS_TARIFA]: [RMS_POREZPOS!n2]"
        '
        'XrLabel7
        '
        Me.XrLabel7.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.ART_KATBR")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 17.00001!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(81.56242!, 17.0!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_SIFRA")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(26.00002!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(81.56242!, 17.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.814697E-06!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(26.0!, 34.00001!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel5.Summary = XrSummary1
        Me.XrLabel5.Text = "XrLabel5"
        '
        'fldRok
        '
        Me.fldRok.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldRok.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldRok.CanGrow = False
        Me.fldRok.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ROK")})
        Me.fldRok.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldRok.LocationFloat = New DevExpress.Utils.PointFloat(306.9999!, 17.00001!)
        Me.fldRok.Name = "fldRok"
        Me.fldRok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRok.SizeF = New System.Drawing.SizeF(72.0!, 17.0!)
        Me.fldRok.StylePriority.UseBorderDashStyle = False
        Me.fldRok.StylePriority.UseBorders = False
        Me.fldRok.StylePriority.UseFont = False
        Me.fldRok.StylePriority.UseTextAlignment = False
        Me.fldRok.Text = "fldRok"
        Me.fldRok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 45.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 45.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblZavTR, Me.lblVPC, Me.lblGrad, Me.lblAdresa, Me.lblNC, Me.lblMarza, Me.lblPorez, Me.lblMPC, Me.lblKolicina, Me.lblRBr, Me.XrLabel49, Me.lblKataloski, Me.lblNaziv, Me.lblSifra, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.lblDatum, Me.lblBroj, Me.lblSaSkladista, Me.lblNaSkladiste, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 247.9172!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblZavTR
        '
        Me.lblZavTR.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblZavTR.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZavTR.CanGrow = False
        Me.lblZavTR.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblZavTR.LocationFloat = New DevExpress.Utils.PointFloat(272.5!, 213.9173!)
        Me.lblZavTR.Name = "lblZavTR"
        Me.lblZavTR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblZavTR.SizeF = New System.Drawing.SizeF(34.49994!, 33.99992!)
        Me.lblZavTR.StylePriority.UseBorders = False
        Me.lblZavTR.StylePriority.UseFont = False
        Me.lblZavTR.StylePriority.UsePadding = False
        Me.lblZavTR.StylePriority.UseTextAlignment = False
        Me.lblZavTR.Text = "Zav. Tr."
        Me.lblZavTR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblVPC
        '
        Me.lblVPC.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblVPC.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblVPC.CanGrow = False
        Me.lblVPC.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblVPC.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 213.9167!)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblVPC.SizeF = New System.Drawing.SizeF(76.0!, 33.99992!)
        Me.lblVPC.StylePriority.UseBorders = False
        Me.lblVPC.StylePriority.UseFont = False
        Me.lblVPC.StylePriority.UsePadding = False
        Me.lblVPC.StylePriority.UseTextAlignment = False
        Me.lblVPC.Text = "lblVPC"
        Me.lblVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGrad
        '
        Me.lblGrad.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblGrad.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.45538!)
        Me.lblGrad.Name = "lblGrad"
        Me.lblGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGrad.SizeF = New System.Drawing.SizeF(503.75!, 18.0!)
        Me.lblGrad.StylePriority.UseFont = False
        Me.lblGrad.StylePriority.UseTextAlignment = False
        Me.lblGrad.Text = "lblGrad"
        Me.lblGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAdresa
        '
        Me.lblAdresa.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 19.4554!)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAdresa.SizeF = New System.Drawing.SizeF(503.75!, 18.0!)
        Me.lblAdresa.StylePriority.UseFont = False
        Me.lblAdresa.StylePriority.UseTextAlignment = False
        Me.lblAdresa.Text = "lblAdresa"
        Me.lblAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNC
        '
        Me.lblNC.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNC.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNC.CanGrow = False
        Me.lblNC.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNC.LocationFloat = New DevExpress.Utils.PointFloat(378.9999!, 213.9166!)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNC.SizeF = New System.Drawing.SizeF(76.0!, 34.00002!)
        Me.lblNC.StylePriority.UseBorders = False
        Me.lblNC.StylePriority.UseFont = False
        Me.lblNC.StylePriority.UsePadding = False
        Me.lblNC.StylePriority.UseTextAlignment = False
        Me.lblNC.Text = "lblNC"
        Me.lblNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMarza
        '
        Me.lblMarza.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMarza.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMarza.CanGrow = False
        Me.lblMarza.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblMarza.LocationFloat = New DevExpress.Utils.PointFloat(454.9999!, 213.9166!)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMarza.SizeF = New System.Drawing.SizeF(72.0!, 34.00002!)
        Me.lblMarza.StylePriority.UseBorders = False
        Me.lblMarza.StylePriority.UseFont = False
        Me.lblMarza.StylePriority.UsePadding = False
        Me.lblMarza.StylePriority.UseTextAlignment = False
        Me.lblMarza.Text = "lblMarza"
        Me.lblMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPorez
        '
        Me.lblPorez.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPorez.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPorez.CanGrow = False
        Me.lblPorez.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorez.LocationFloat = New DevExpress.Utils.PointFloat(526.9999!, 213.9168!)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorez.SizeF = New System.Drawing.SizeF(58.0!, 34.00002!)
        Me.lblPorez.StylePriority.UseBorders = False
        Me.lblPorez.StylePriority.UseFont = False
        Me.lblPorez.StylePriority.UsePadding = False
        Me.lblPorez.StylePriority.UseTextAlignment = False
        Me.lblPorez.Text = "lblPorez"
        Me.lblPorez.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMPC
        '
        Me.lblMPC.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMPC.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMPC.CanGrow = False
        Me.lblMPC.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblMPC.LocationFloat = New DevExpress.Utils.PointFloat(661.0!, 213.9168!)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPC.SizeF = New System.Drawing.SizeF(76.0!, 34.00002!)
        Me.lblMPC.StylePriority.UseBorders = False
        Me.lblMPC.StylePriority.UseFont = False
        Me.lblMPC.StylePriority.UsePadding = False
        Me.lblMPC.StylePriority.UseTextAlignment = False
        Me.lblMPC.Text = "lblMPC"
        Me.lblMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblKolicina
        '
        Me.lblKolicina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKolicina.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKolicina.CanGrow = False
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(306.9999!, 213.9166!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(72.0!, 33.99992!)
        Me.lblKolicina.StylePriority.UseBorders = False
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UsePadding = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "lblKolicina"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblRBr
        '
        Me.lblRBr.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblRBr.CanGrow = False
        Me.lblRBr.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblRBr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 213.9169!)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblRBr.SizeF = New System.Drawing.SizeF(26.0!, 16.99998!)
        Me.lblRBr.StylePriority.UseBorders = False
        Me.lblRBr.StylePriority.UseFont = False
        Me.lblRBr.StylePriority.UsePadding = False
        Me.lblRBr.Text = "lblRBr"
        Me.lblRBr.WordWrap = False
        '
        'XrLabel49
        '
        Me.XrLabel49.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel49.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.9172!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(26.0!, 17.0!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = " "
        '
        'lblKataloski
        '
        Me.lblKataloski.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKataloski.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKataloski.CanGrow = False
        Me.lblKataloski.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKataloski.LocationFloat = New DevExpress.Utils.PointFloat(26.0!, 230.9166!)
        Me.lblKataloski.Name = "lblKataloski"
        Me.lblKataloski.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKataloski.SizeF = New System.Drawing.SizeF(81.56243!, 17.0!)
        Me.lblKataloski.StylePriority.UseBorders = False
        Me.lblKataloski.StylePriority.UseFont = False
        Me.lblKataloski.StylePriority.UseTextAlignment = False
        Me.lblKataloski.Text = "lblKataloski"
        Me.lblKataloski.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNaziv
        '
        Me.lblNaziv.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(107.5624!, 213.9167!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(164.9375!, 33.99997!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblSifra
        '
        Me.lblSifra.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblSifra.CanGrow = False
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(26.0!, 213.9167!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(81.56242!, 16.99992!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UsePadding = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblSifra.WordWrap = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(99.99991!, 181.0383!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(617.0001!, 18.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "[NaSkladID] - [NaSkladNaziv] [NaSkladAdresa] [NaSkladGrad] [NaSkladTel]  JIB:[NaS" & _
            "kladJIB]"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 163.0383!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(617.0!, 18.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "[SaSkladID] - [SaSkladNaziv] [SaSkladAdresa] [SaSkladGrad] [SaSkladTel]  JIB:[SaS" & _
            "kladJIB]"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMZ_DOK")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 127.0208!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(148.9583!, 18.00001!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMZ_DATDOK", "{0:dd.MM.yyyy}")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 145.0208!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(148.9583!, 18.00002!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'lblDatum
        '
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 145.0208!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.Text = "lblDatum"
        '
        'lblBroj
        '
        Me.lblBroj.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBroj.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 127.0208!)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBroj.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblBroj.StylePriority.UseFont = False
        Me.lblBroj.Text = "lblBroj"
        '
        'lblSaSkladista
        '
        Me.lblSaSkladista.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaSkladista.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 163.0208!)
        Me.lblSaSkladista.Name = "lblSaSkladista"
        Me.lblSaSkladista.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaSkladista.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblSaSkladista.StylePriority.UseFont = False
        Me.lblSaSkladista.StylePriority.UseTextAlignment = False
        Me.lblSaSkladista.Text = "lblSaSkladista"
        Me.lblSaSkladista.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNaSkladiste
        '
        Me.lblNaSkladiste.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaSkladiste.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 181.0208!)
        Me.lblNaSkladiste.Name = "lblNaSkladiste"
        Me.lblNaSkladiste.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaSkladiste.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblNaSkladiste.StylePriority.UseFont = False
        Me.lblNaSkladiste.StylePriority.UseTextAlignment = False
        Me.lblNaSkladiste.Text = "lblNaSkladiste"
        Me.lblNaSkladiste.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtTitle
        '
        Me.txtTitle.CanGrow = False
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 81.25!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(724.0833!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UsePadding = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtTitle.WordWrap = False
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(732.2178!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblZavTRP, Me.lblVPCP, Me.lblSifraP, Me.lblNazivP, Me.lblKataloskiP, Me.XrLabel9, Me.lblRBRP, Me.lblKolicinaP, Me.lblMPCP, Me.lblPorezP, Me.lblMarzaP, Me.lblNCP})
        Me.PageHeader.HeightF = 67.36117!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportHeader
        '
        'lblZavTRP
        '
        Me.lblZavTRP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblZavTRP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZavTRP.CanGrow = False
        Me.lblZavTRP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblZavTRP.LocationFloat = New DevExpress.Utils.PointFloat(272.5!, 33.36124!)
        Me.lblZavTRP.Name = "lblZavTRP"
        Me.lblZavTRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblZavTRP.SizeF = New System.Drawing.SizeF(34.49994!, 33.99992!)
        Me.lblZavTRP.StylePriority.UseBorders = False
        Me.lblZavTRP.StylePriority.UseFont = False
        Me.lblZavTRP.StylePriority.UsePadding = False
        Me.lblZavTRP.StylePriority.UseTextAlignment = False
        Me.lblZavTRP.Text = "Zav. Tr."
        Me.lblZavTRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblVPCP
        '
        Me.lblVPCP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblVPCP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblVPCP.CanGrow = False
        Me.lblVPCP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblVPCP.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 33.36039!)
        Me.lblVPCP.Name = "lblVPCP"
        Me.lblVPCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblVPCP.SizeF = New System.Drawing.SizeF(76.0!, 33.99992!)
        Me.lblVPCP.StylePriority.UseBorders = False
        Me.lblVPCP.StylePriority.UseFont = False
        Me.lblVPCP.StylePriority.UsePadding = False
        Me.lblVPCP.StylePriority.UseTextAlignment = False
        Me.lblVPCP.Text = "lblVPCP"
        Me.lblVPCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSifraP
        '
        Me.lblSifraP.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblSifraP.CanGrow = False
        Me.lblSifraP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblSifraP.LocationFloat = New DevExpress.Utils.PointFloat(25.99999!, 33.36034!)
        Me.lblSifraP.Name = "lblSifraP"
        Me.lblSifraP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblSifraP.SizeF = New System.Drawing.SizeF(81.56243!, 16.99992!)
        Me.lblSifraP.StylePriority.UseBorders = False
        Me.lblSifraP.StylePriority.UseFont = False
        Me.lblSifraP.StylePriority.UsePadding = False
        Me.lblSifraP.StylePriority.UseTextAlignment = False
        Me.lblSifraP.Text = "lblSifraP"
        Me.lblSifraP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblSifraP.WordWrap = False
        '
        'lblNazivP
        '
        Me.lblNazivP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNazivP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNazivP.CanGrow = False
        Me.lblNazivP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNazivP.LocationFloat = New DevExpress.Utils.PointFloat(107.5624!, 33.36029!)
        Me.lblNazivP.Name = "lblNazivP"
        Me.lblNazivP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNazivP.SizeF = New System.Drawing.SizeF(164.9376!, 33.99997!)
        Me.lblNazivP.StylePriority.UseBorders = False
        Me.lblNazivP.StylePriority.UseFont = False
        Me.lblNazivP.StylePriority.UsePadding = False
        Me.lblNazivP.StylePriority.UseTextAlignment = False
        Me.lblNazivP.Text = "lblNazivP"
        Me.lblNazivP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblKataloskiP
        '
        Me.lblKataloskiP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKataloskiP.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKataloskiP.CanGrow = False
        Me.lblKataloskiP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKataloskiP.LocationFloat = New DevExpress.Utils.PointFloat(26.00001!, 50.36025!)
        Me.lblKataloskiP.Name = "lblKataloskiP"
        Me.lblKataloskiP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKataloskiP.SizeF = New System.Drawing.SizeF(81.56242!, 17.0!)
        Me.lblKataloskiP.StylePriority.UseBorders = False
        Me.lblKataloskiP.StylePriority.UseFont = False
        Me.lblKataloskiP.StylePriority.UseTextAlignment = False
        Me.lblKataloskiP.Text = "lblKataloskiP"
        Me.lblKataloskiP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.36116!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(26.0!, 17.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = " "
        '
        'lblRBRP
        '
        Me.lblRBRP.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblRBRP.CanGrow = False
        Me.lblRBRP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblRBRP.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 33.36114!)
        Me.lblRBRP.Name = "lblRBRP"
        Me.lblRBRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblRBRP.SizeF = New System.Drawing.SizeF(26.0!, 16.99998!)
        Me.lblRBRP.StylePriority.UseBorders = False
        Me.lblRBRP.StylePriority.UseFont = False
        Me.lblRBRP.StylePriority.UsePadding = False
        Me.lblRBRP.Text = "lblRBrP"
        Me.lblRBRP.WordWrap = False
        '
        'lblKolicinaP
        '
        Me.lblKolicinaP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKolicinaP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKolicinaP.CanGrow = False
        Me.lblKolicinaP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKolicinaP.LocationFloat = New DevExpress.Utils.PointFloat(306.9999!, 33.36039!)
        Me.lblKolicinaP.Name = "lblKolicinaP"
        Me.lblKolicinaP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblKolicinaP.SizeF = New System.Drawing.SizeF(72.0!, 33.99992!)
        Me.lblKolicinaP.StylePriority.UseBorders = False
        Me.lblKolicinaP.StylePriority.UseFont = False
        Me.lblKolicinaP.StylePriority.UsePadding = False
        Me.lblKolicinaP.StylePriority.UseTextAlignment = False
        Me.lblKolicinaP.Text = "lblKolicinaP"
        Me.lblKolicinaP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMPCP
        '
        Me.lblMPCP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMPCP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMPCP.CanGrow = False
        Me.lblMPCP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblMPCP.LocationFloat = New DevExpress.Utils.PointFloat(661.0!, 33.36116!)
        Me.lblMPCP.Name = "lblMPCP"
        Me.lblMPCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPCP.SizeF = New System.Drawing.SizeF(75.99988!, 34.00001!)
        Me.lblMPCP.StylePriority.UseBorders = False
        Me.lblMPCP.StylePriority.UseFont = False
        Me.lblMPCP.StylePriority.UsePadding = False
        Me.lblMPCP.StylePriority.UseTextAlignment = False
        Me.lblMPCP.Text = "lblMPCP"
        Me.lblMPCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPorezP
        '
        Me.lblPorezP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPorezP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPorezP.CanGrow = False
        Me.lblPorezP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorezP.LocationFloat = New DevExpress.Utils.PointFloat(526.9999!, 33.36039!)
        Me.lblPorezP.Name = "lblPorezP"
        Me.lblPorezP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorezP.SizeF = New System.Drawing.SizeF(58.00006!, 34.00001!)
        Me.lblPorezP.StylePriority.UseBorders = False
        Me.lblPorezP.StylePriority.UseFont = False
        Me.lblPorezP.StylePriority.UsePadding = False
        Me.lblPorezP.StylePriority.UseTextAlignment = False
        Me.lblPorezP.Text = "lblPorezP"
        Me.lblPorezP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMarzaP
        '
        Me.lblMarzaP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMarzaP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMarzaP.CanGrow = False
        Me.lblMarzaP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblMarzaP.LocationFloat = New DevExpress.Utils.PointFloat(454.9999!, 33.36023!)
        Me.lblMarzaP.Name = "lblMarzaP"
        Me.lblMarzaP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMarzaP.SizeF = New System.Drawing.SizeF(72.0!, 34.00002!)
        Me.lblMarzaP.StylePriority.UseBorders = False
        Me.lblMarzaP.StylePriority.UseFont = False
        Me.lblMarzaP.StylePriority.UsePadding = False
        Me.lblMarzaP.StylePriority.UseTextAlignment = False
        Me.lblMarzaP.Text = "lblMarzaP"
        Me.lblMarzaP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNCP
        '
        Me.lblNCP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNCP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNCP.CanGrow = False
        Me.lblNCP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNCP.LocationFloat = New DevExpress.Utils.PointFloat(378.9999!, 33.36023!)
        Me.lblNCP.Name = "lblNCP"
        Me.lblNCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNCP.SizeF = New System.Drawing.SizeF(76.0!, 34.00002!)
        Me.lblNCP.StylePriority.UseBorders = False
        Me.lblNCP.StylePriority.UseFont = False
        Me.lblNCP.StylePriority.UsePadding = False
        Me.lblNCP.StylePriority.UseTextAlignment = False
        Me.lblNCP.Text = "lblNCP"
        Me.lblNCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtUser, Me.XrPageInfo1, Me.txtCopyRight})
        Me.PageFooter.HeightF = 19.79167!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(410.4166!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(326.5834!, 17.29157!)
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(310.4167!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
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
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(310.4167!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.lblMasa, Me.lblZT, Me.fldZavisniSuma, Me.fldVPVSuma, Me.XrLabel8, Me.fldPorezVSuma, Me.fldMarzaVSuma, Me.fldNVSuma, Me.fldMPVSuma})
        Me.GroupFooter1.HeightF = 96.2917!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblZT
        '
        Me.lblZT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblZT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblZT.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lblZT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.00003!)
        Me.lblZT.Multiline = True
        Me.lblZT.Name = "lblZT"
        Me.lblZT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZT.SizeF = New System.Drawing.SizeF(736.9999!, 23.0!)
        Me.lblZT.StylePriority.UseBorderDashStyle = False
        Me.lblZT.StylePriority.UseBorders = False
        Me.lblZT.StylePriority.UseFont = False
        Me.lblZT.StylePriority.UseTextAlignment = False
        Me.lblZT.Text = "lblZT"
        Me.lblZT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblZT.Visible = False
        '
        'fldZavisniSuma
        '
        Me.fldZavisniSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldZavisniSuma.CanGrow = False
        Me.fldZavisniSuma.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldZavisniSuma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.178914E-05!)
        Me.fldZavisniSuma.Name = "fldZavisniSuma"
        Me.fldZavisniSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldZavisniSuma.SizeF = New System.Drawing.SizeF(306.9999!, 18.0!)
        Me.fldZavisniSuma.StylePriority.UseBorders = False
        Me.fldZavisniSuma.StylePriority.UseFont = False
        Me.fldZavisniSuma.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        Me.fldZavisniSuma.Summary = XrSummary2
        Me.fldZavisniSuma.Text = "fldZavisniSuma"
        Me.fldZavisniSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVPVSuma
        '
        Me.fldVPVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldVPVSuma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZVPV")})
        Me.fldVPVSuma.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVPVSuma.LocationFloat = New DevExpress.Utils.PointFloat(585.0001!, 0.0!)
        Me.fldVPVSuma.Name = "fldVPVSuma"
        Me.fldVPVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVPVSuma.SizeF = New System.Drawing.SizeF(75.99994!, 18.0!)
        Me.fldVPVSuma.StylePriority.UseBorders = False
        Me.fldVPVSuma.StylePriority.UseFont = False
        Me.fldVPVSuma.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldVPVSuma.Summary = XrSummary3
        Me.fldVPVSuma.Text = "fldVPVSuma"
        Me.fldVPVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMZ_NAPOMENA")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 57.00003!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 4, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(573.0!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'fldPorezVSuma
        '
        Me.fldPorezVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldPorezVSuma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZPOREZV")})
        Me.fldPorezVSuma.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPorezVSuma.LocationFloat = New DevExpress.Utils.PointFloat(526.9999!, 0.0!)
        Me.fldPorezVSuma.Name = "fldPorezVSuma"
        Me.fldPorezVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorezVSuma.SizeF = New System.Drawing.SizeF(57.99994!, 18.0!)
        Me.fldPorezVSuma.StylePriority.UseBorders = False
        Me.fldPorezVSuma.StylePriority.UseFont = False
        Me.fldPorezVSuma.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldPorezVSuma.Summary = XrSummary4
        Me.fldPorezVSuma.Text = "fldPorezVSuma"
        Me.fldPorezVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaVSuma
        '
        Me.fldMarzaVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldMarzaVSuma.CanGrow = False
        Me.fldMarzaVSuma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMARZAV")})
        Me.fldMarzaVSuma.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMarzaVSuma.LocationFloat = New DevExpress.Utils.PointFloat(455.0001!, 0.0!)
        Me.fldMarzaVSuma.Name = "fldMarzaVSuma"
        Me.fldMarzaVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaVSuma.SizeF = New System.Drawing.SizeF(72.0!, 18.0!)
        Me.fldMarzaVSuma.StylePriority.UseBorders = False
        Me.fldMarzaVSuma.StylePriority.UseFont = False
        Me.fldMarzaVSuma.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldMarzaVSuma.Summary = XrSummary5
        Me.fldMarzaVSuma.Text = "fldMarzaVSuma"
        Me.fldMarzaVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldNVSuma
        '
        Me.fldNVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldNVSuma.CanGrow = False
        Me.fldNVSuma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZNV")})
        Me.fldNVSuma.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNVSuma.LocationFloat = New DevExpress.Utils.PointFloat(307.0!, 0.0!)
        Me.fldNVSuma.Name = "fldNVSuma"
        Me.fldNVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNVSuma.SizeF = New System.Drawing.SizeF(148.0!, 18.0!)
        Me.fldNVSuma.StylePriority.UseBorders = False
        Me.fldNVSuma.StylePriority.UseFont = False
        Me.fldNVSuma.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldNVSuma.Summary = XrSummary6
        Me.fldNVSuma.Text = "fldNVSuma"
        Me.fldNVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMPVSuma
        '
        Me.fldMPVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldMPVSuma.CanGrow = False
        Me.fldMPVSuma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMPV")})
        Me.fldMPVSuma.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMPVSuma.LocationFloat = New DevExpress.Utils.PointFloat(661.0001!, 0.0!)
        Me.fldMPVSuma.Name = "fldMPVSuma"
        Me.fldMPVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPVSuma.SizeF = New System.Drawing.SizeF(75.99976!, 18.0!)
        Me.fldMPVSuma.StylePriority.UseBorders = False
        Me.fldMPVSuma.StylePriority.UseFont = False
        Me.fldMPVSuma.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldMPVSuma.Summary = XrSummary7
        Me.fldMPVSuma.Text = "fldMPVSuma"
        Me.fldMPVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPrimio, Me.lblPredao, Me.lblKreirao})
        Me.ReportFooter.HeightF = 85.41666!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'lblPrimio
        '
        Me.lblPrimio.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPrimio.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPrimio.LocationFloat = New DevExpress.Utils.PointFloat(532.0!, 43.75!)
        Me.lblPrimio.Name = "lblPrimio"
        Me.lblPrimio.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrimio.SizeF = New System.Drawing.SizeF(205.0!, 23.0!)
        Me.lblPrimio.StylePriority.UseBorderDashStyle = False
        Me.lblPrimio.StylePriority.UseBorders = False
        Me.lblPrimio.StylePriority.UseTextAlignment = False
        Me.lblPrimio.Text = "lblPrimio"
        Me.lblPrimio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPredao
        '
        Me.lblPredao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPredao.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPredao.LocationFloat = New DevExpress.Utils.PointFloat(260.4167!, 43.75!)
        Me.lblPredao.Name = "lblPredao"
        Me.lblPredao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPredao.SizeF = New System.Drawing.SizeF(205.0!, 23.0!)
        Me.lblPredao.StylePriority.UseBorderDashStyle = False
        Me.lblPredao.StylePriority.UseBorders = False
        Me.lblPredao.StylePriority.UseTextAlignment = False
        Me.lblPredao.Text = "lblPredao"
        Me.lblPredao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKreirao
        '
        Me.lblKreirao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKreirao.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblKreirao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 43.75!)
        Me.lblKreirao.Name = "lblKreirao"
        Me.lblKreirao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKreirao.SizeF = New System.Drawing.SizeF(205.0!, 23.0!)
        Me.lblKreirao.StylePriority.UseBorderDashStyle = False
        Me.lblKreirao.StylePriority.UseBorders = False
        Me.lblKreirao.StylePriority.UseTextAlignment = False
        Me.lblKreirao.Text = "lblKreirao"
        Me.lblKreirao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMasa
        '
        Me.lblMasa.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblMasa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 41.00002!)
        Me.lblMasa.Name = "lblMasa"
        Me.lblMasa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.lblMasa.SizeF = New System.Drawing.SizeF(107.5624!, 16.0!)
        Me.lblMasa.StylePriority.UseFont = False
        Me.lblMasa.Text = "lblMasa"
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.MASANETO")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(107.5624!, 41.00002!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.IgnoreNullValues = True
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel10.Summary = XrSummary8
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel10.WordWrap = False
        '
        'XrLabel11
        '
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.MASABRUTO")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(207.5625!, 41.00005!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(90.0!, 16.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.IgnoreNullValues = True
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel11.Summary = XrSummary9
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel11.WordWrap = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(197.5624!, 41.00002!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(10.0!, 16.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "/"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'RMPrijenosnicaKalkReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.GroupFooter1, Me.ReportFooter})
        Me.DataMember = "Prijenosnice"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(45, 45, 45, 45)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
