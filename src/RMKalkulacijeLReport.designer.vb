Partial Class RMKalkulacijeLReport
    Inherits DevExpress.XtraReports.UI.XtraReport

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
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFVNeto = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlazPorezV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZavisniV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlazMarzaV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldZavisni = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustPos = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblObrazac = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDPO = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFCKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPDV2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTarifa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarzaV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZavisni = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValuta2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopustPos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKataloski = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFaktura = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldDatumFakture = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDobavljac = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatumfakture = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFaktura = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObrJed = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSkladiste = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblPopustSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopustOpis = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFVOpis = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZT = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFVNetoOpis = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFVNetoSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNapomena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZavisniSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlazniPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzlazniPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIzlazniPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUlazniPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldsumUlazMarzaV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.GFPotpisi = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblKreirao2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.lblKontrolisao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKreirao = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblFCKMP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBrP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarzaP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarzaVP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNVP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKMP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZavisniP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValuta2P = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicinaP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopustPosP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKataloskiP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPDVP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPDV2P = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel3, Me.lblFVNeto, Me.fldPDV, Me.fldUlazPorezV, Me.lblZavisniV, Me.lblFV, Me.fldMPV, Me.fldMPC, Me.fldVPV, Me.fldVPC, Me.fldUlazMarzaV, Me.fldMarza, Me.fldZavisni, Me.XrLabel19, Me.fldNC, Me.fldFC, Me.fldPopustPos, Me.fldUlaz, Me.fldNaziv, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9})
        Me.Detail.HeightF = 30.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseTextAlignment = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMARZAV", "{0:n2}")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(493.3333!, 14.99996!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(61.60406!, 15.00002!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV", "{0:n2}")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(493.3333!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(61.60406!, 14.99999!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFVNeto
        '
        Me.lblFVNeto.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblFVNeto.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblFVNeto.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFVNeto.CanGrow = False
        Me.lblFVNeto.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblFVNeto.LocationFloat = New DevExpress.Utils.PointFloat(582.7914!, 14.99999!)
        Me.lblFVNeto.Name = "lblFVNeto"
        Me.lblFVNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFVNeto.SizeF = New System.Drawing.SizeF(48.70844!, 15.0!)
        Me.lblFVNeto.StylePriority.UseBorderDashStyle = False
        Me.lblFVNeto.StylePriority.UseBorders = False
        Me.lblFVNeto.StylePriority.UseFont = False
        Me.lblFVNeto.StylePriority.UseTextAlignment = False
        Me.lblFVNeto.Text = "lblFVNeto"
        Me.lblFVNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblFVNeto.Visible = False
        '
        'fldPDV
        '
        Me.fldPDV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldPDV.CanGrow = False
        Me.fldPDV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POREZ", "{0:n2}")})
        Me.fldPDV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPDV.LocationFloat = New DevExpress.Utils.PointFloat(719.0!, 0.0!)
        Me.fldPDV.Name = "fldPDV"
        Me.fldPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPDV.SizeF = New System.Drawing.SizeF(87.49988!, 15.0!)
        Me.fldPDV.StylePriority.UseFont = False
        Me.fldPDV.StylePriority.UseTextAlignment = False
        Me.fldPDV.Text = "fldPDV"
        Me.fldPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUlazPorezV
        '
        Me.fldUlazPorezV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldUlazPorezV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUlazPorezV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldUlazPorezV.CanGrow = False
        Me.fldUlazPorezV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV", "{0:n2}")})
        Me.fldUlazPorezV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldUlazPorezV.LocationFloat = New DevExpress.Utils.PointFloat(718.9999!, 14.99999!)
        Me.fldUlazPorezV.Name = "fldUlazPorezV"
        Me.fldUlazPorezV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlazPorezV.SizeF = New System.Drawing.SizeF(87.49994!, 15.0!)
        Me.fldUlazPorezV.StylePriority.UseBorderDashStyle = False
        Me.fldUlazPorezV.StylePriority.UseBorders = False
        Me.fldUlazPorezV.StylePriority.UseFont = False
        Me.fldUlazPorezV.StylePriority.UseTextAlignment = False
        Me.fldUlazPorezV.Text = "fldUlazPorezV"
        Me.fldUlazPorezV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZavisniV
        '
        Me.lblZavisniV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblZavisniV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblZavisniV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZavisniV.CanGrow = False
        Me.lblZavisniV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblZavisniV.LocationFloat = New DevExpress.Utils.PointFloat(554.9374!, 14.99999!)
        Me.lblZavisniV.Name = "lblZavisniV"
        Me.lblZavisniV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZavisniV.SizeF = New System.Drawing.SizeF(76.56244!, 15.0!)
        Me.lblZavisniV.StylePriority.UseBorderDashStyle = False
        Me.lblZavisniV.StylePriority.UseBorders = False
        Me.lblZavisniV.StylePriority.UseFont = False
        Me.lblZavisniV.StylePriority.UseTextAlignment = False
        Me.lblZavisniV.Text = "lblZavisniV"
        Me.lblZavisniV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFV
        '
        Me.lblFV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblFV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblFV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFV.CanGrow = False
        Me.lblFV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblFV.LocationFloat = New DevExpress.Utils.PointFloat(413.125!, 14.99999!)
        Me.lblFV.Name = "lblFV"
        Me.lblFV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFV.SizeF = New System.Drawing.SizeF(80.20831!, 15.0!)
        Me.lblFV.StylePriority.UseBorderDashStyle = False
        Me.lblFV.StylePriority.UseBorders = False
        Me.lblFV.StylePriority.UseFont = False
        Me.lblFV.StylePriority.UseTextAlignment = False
        Me.lblFV.Text = "lblFV"
        Me.lblFV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMPV
        '
        Me.fldMPV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldMPV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldMPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldMPV.CanGrow = False
        Me.fldMPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV", "{0:n2}")})
        Me.fldMPV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMPV.LocationFloat = New DevExpress.Utils.PointFloat(981.4999!, 14.99999!)
        Me.fldMPV.Name = "fldMPV"
        Me.fldMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPV.SizeF = New System.Drawing.SizeF(87.5!, 15.0!)
        Me.fldMPV.StylePriority.UseBorderDashStyle = False
        Me.fldMPV.StylePriority.UseBorders = False
        Me.fldMPV.StylePriority.UseFont = False
        Me.fldMPV.StylePriority.UseTextAlignment = False
        Me.fldMPV.Text = "[RMS_ULAZMPV]"
        Me.fldMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMPC
        '
        Me.fldMPC.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldMPC.CanGrow = False
        Me.fldMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(981.4999!, 0.0!)
        Me.fldMPC.Name = "fldMPC"
        Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPC.SizeF = New System.Drawing.SizeF(87.5!, 15.0!)
        Me.fldMPC.StylePriority.UseFont = False
        Me.fldMPC.StylePriority.UseTextAlignment = False
        Me.fldMPC.Text = "[RMS_MPC]"
        Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVPV
        '
        Me.fldVPV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldVPV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldVPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldVPV.CanGrow = False
        Me.fldVPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV", "{0:n2}")})
        Me.fldVPV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVPV.LocationFloat = New DevExpress.Utils.PointFloat(893.9999!, 14.99999!)
        Me.fldVPV.Name = "fldVPV"
        Me.fldVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVPV.SizeF = New System.Drawing.SizeF(87.5!, 15.0!)
        Me.fldVPV.StylePriority.UseBorderDashStyle = False
        Me.fldVPV.StylePriority.UseBorders = False
        Me.fldVPV.StylePriority.UseFont = False
        Me.fldVPV.StylePriority.UseTextAlignment = False
        Me.fldVPV.Text = "[RMS_ULAZVPV]"
        Me.fldVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVPC
        '
        Me.fldVPC.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldVPC.CanGrow = False
        Me.fldVPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_VPC", "{0:n2}")})
        Me.fldVPC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(893.9999!, 0.0!)
        Me.fldVPC.Name = "fldVPC"
        Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVPC.SizeF = New System.Drawing.SizeF(87.5!, 15.0!)
        Me.fldVPC.StylePriority.UseFont = False
        Me.fldVPC.StylePriority.UseTextAlignment = False
        Me.fldVPC.Text = "[RMS_VPC]"
        Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUlazMarzaV
        '
        Me.fldUlazMarzaV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldUlazMarzaV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUlazMarzaV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldUlazMarzaV.CanGrow = False
        Me.fldUlazMarzaV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV", "{0:n2}")})
        Me.fldUlazMarzaV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldUlazMarzaV.LocationFloat = New DevExpress.Utils.PointFloat(806.4999!, 14.99999!)
        Me.fldUlazMarzaV.Name = "fldUlazMarzaV"
        Me.fldUlazMarzaV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlazMarzaV.SizeF = New System.Drawing.SizeF(87.5!, 15.0!)
        Me.fldUlazMarzaV.StylePriority.UseBorderDashStyle = False
        Me.fldUlazMarzaV.StylePriority.UseBorders = False
        Me.fldUlazMarzaV.StylePriority.UseFont = False
        Me.fldUlazMarzaV.StylePriority.UseTextAlignment = False
        Me.fldUlazMarzaV.Text = "[RMS_ULAZMARZAV]"
        Me.fldUlazMarzaV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarza
        '
        Me.fldMarza.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldMarza.CanGrow = False
        Me.fldMarza.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.VDNaziv")})
        Me.fldMarza.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMarza.LocationFloat = New DevExpress.Utils.PointFloat(806.4999!, 0.0!)
        Me.fldMarza.Name = "fldMarza"
        Me.fldMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarza.SizeF = New System.Drawing.SizeF(87.5!, 15.0!)
        Me.fldMarza.StylePriority.UseFont = False
        Me.fldMarza.StylePriority.UseTextAlignment = False
        Me.fldMarza.Text = "fldMarza"
        Me.fldMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldZavisni
        '
        Me.fldZavisni.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldZavisni.CanGrow = False
        Me.fldZavisni.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ZAVISNI_NIV", "{0:n2}")})
        Me.fldZavisni.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldZavisni.LocationFloat = New DevExpress.Utils.PointFloat(554.9374!, 0.0!)
        Me.fldZavisni.Name = "fldZavisni"
        Me.fldZavisni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldZavisni.SizeF = New System.Drawing.SizeF(76.5625!, 15.0!)
        Me.fldZavisni.StylePriority.UseFont = False
        Me.fldZavisni.StylePriority.UseTextAlignment = False
        Me.fldZavisni.Text = "[RMS_ZAVISNI_NIV]"
        Me.fldZavisni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel19
        '
        Me.XrLabel19.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV", "{0:n2}")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(631.4999!, 14.99999!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(87.49994!, 15.0!)
        Me.XrLabel19.StylePriority.UseBorderDashStyle = False
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "[RMS_ULAZNV]"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldNC
        '
        Me.fldNC.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldNC.CanGrow = False
        Me.fldNC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_NC", "{0:n2}")})
        Me.fldNC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNC.LocationFloat = New DevExpress.Utils.PointFloat(631.4999!, 0.0!)
        Me.fldNC.Name = "fldNC"
        Me.fldNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNC.SizeF = New System.Drawing.SizeF(87.5!, 15.0!)
        Me.fldNC.StylePriority.UseFont = False
        Me.fldNC.StylePriority.UseTextAlignment = False
        Me.fldNC.Text = "[RMS_NC]"
        Me.fldNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldFC
        '
        Me.fldFC.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldFC.CanGrow = False
        Me.fldFC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_FC", "{0:n2}")})
        Me.fldFC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldFC.LocationFloat = New DevExpress.Utils.PointFloat(413.125!, 0.0!)
        Me.fldFC.Name = "fldFC"
        Me.fldFC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFC.SizeF = New System.Drawing.SizeF(80.20831!, 15.0!)
        Me.fldFC.StylePriority.UseFont = False
        Me.fldFC.StylePriority.UseTextAlignment = False
        Me.fldFC.Text = "[RMS_FC]"
        Me.fldFC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustPos
        '
        Me.fldPopustPos.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldPopustPos.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPopustPos.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldPopustPos.CanGrow = False
        Me.fldPopustPos.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POPUSTPOS", "{0:n2}")})
        Me.fldPopustPos.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPopustPos.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 14.99996!)
        Me.fldPopustPos.Name = "fldPopustPos"
        Me.fldPopustPos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustPos.SizeF = New System.Drawing.SizeF(80.20828!, 15.0!)
        Me.fldPopustPos.StylePriority.UseBorderDashStyle = False
        Me.fldPopustPos.StylePriority.UseBorders = False
        Me.fldPopustPos.StylePriority.UseFont = False
        Me.fldPopustPos.StylePriority.UseTextAlignment = False
        Me.fldPopustPos.Text = "fldPopustPos"
        Me.fldPopustPos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUlaz
        '
        Me.fldUlaz.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldUlaz.CanGrow = False
        Me.fldUlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.fldUlaz.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldUlaz.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 0.0!)
        Me.fldUlaz.Name = "fldUlaz"
        Me.fldUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlaz.SizeF = New System.Drawing.SizeF(80.20831!, 15.0!)
        Me.fldUlaz.StylePriority.UseFont = False
        Me.fldUlaz.StylePriority.UseTextAlignment = False
        Me.fldUlaz.Text = "fldUlaz"
        Me.fldUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldNaziv
        '
        Me.fldNaziv.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldNaziv.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNaziv.LocationFloat = New DevExpress.Utils.PointFloat(128.125!, 1.907349E-06!)
        Me.fldNaziv.Name = "fldNaziv"
        Me.fldNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNaziv.SizeF = New System.Drawing.SizeF(204.7917!, 29.99998!)
        Me.fldNaziv.StylePriority.UseBorderDashStyle = False
        Me.fldNaziv.StylePriority.UseBorders = False
        Me.fldNaziv.StylePriority.UseFont = False
        Me.fldNaziv.StylePriority.UseTextAlignment = False
        Me.fldNaziv.Text = "[ART_NAZIV] ([ART_JM]) [RMS_TARIFA] : [RMS_POREZPOS!n2]"
        Me.fldNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_KATBR")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 15.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(42, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(128.125!, 15.0!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UsePadding = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(28.125!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel9
        '
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RBR")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(28.12499!, 15.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel9.Summary = XrSummary1
        Me.XrLabel9.Text = "XrLabel9"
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
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblObrazac, Me.lblDPO, Me.XrLabel23, Me.lblFCKM, Me.lblPDV2, Me.lblPDV, Me.XrLabel15, Me.lblRBr, Me.XrLabel18, Me.lblTarifa, Me.lblMPC, Me.lblVPC, Me.lblMarza, Me.lblMarzaV, Me.lblNC, Me.lblNV, Me.lblKM, Me.lblZavisni, Me.lblValuta2, Me.lblFC, Me.XrLabel25, Me.lblKolicina, Me.lblPopustPos, Me.lblNaziv, Me.lblJM, Me.lblKataloski, Me.lblSifra, Me.XrLabel16, Me.fldValuta, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.fldFaktura, Me.fldDatumFakture, Me.XrLabel2, Me.XrLabel1, Me.lblValuta, Me.lblDobavljac, Me.lblDatumfakture, Me.lblFaktura, Me.lblObrJed, Me.lblSkladiste, Me.lblDatum, Me.lblBroj, Me.txtTitle, Me.txtMojaFirma})
        Me.GroupHeader1.HeightF = 215.0417!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblObrazac
        '
        Me.lblObrazac.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblObrazac.LocationFloat = New DevExpress.Utils.PointFloat(954.4165!, 1.455371!)
        Me.lblObrazac.Name = "lblObrazac"
        Me.lblObrazac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrazac.SizeF = New System.Drawing.SizeF(114.5833!, 18.0!)
        Me.lblObrazac.StylePriority.UseFont = False
        Me.lblObrazac.StylePriority.UseTextAlignment = False
        Me.lblObrazac.Text = "lblObrazac"
        Me.lblObrazac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDPO
        '
        Me.lblDPO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDPO.LocationFloat = New DevExpress.Utils.PointFloat(861.4584!, 77.04166!)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDPO.SizeF = New System.Drawing.SizeF(57.29163!, 18.0!)
        Me.lblDPO.StylePriority.UseFont = False
        Me.lblDPO.StylePriority.UseTextAlignment = False
        Me.lblDPO.Text = "lblDPO"
        Me.lblDPO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel23
        '
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DPO", "{0:dd.MM.yyyy.}")})
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(918.75!, 77.04166!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(128.125!, 18.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "XrLabel23"
        '
        'lblFCKM
        '
        Me.lblFCKM.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFCKM.CanGrow = False
        Me.lblFCKM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFCKM.LocationFloat = New DevExpress.Utils.PointFloat(493.3333!, 181.0417!)
        Me.lblFCKM.Name = "lblFCKM"
        Me.lblFCKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblFCKM.SizeF = New System.Drawing.SizeF(61.60406!, 34.00002!)
        Me.lblFCKM.StylePriority.UseBorders = False
        Me.lblFCKM.StylePriority.UseFont = False
        Me.lblFCKM.StylePriority.UsePadding = False
        Me.lblFCKM.StylePriority.UseTextAlignment = False
        Me.lblFCKM.Text = "lblFCKM"
        Me.lblFCKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPDV2
        '
        Me.lblPDV2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPDV2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDV2.LocationFloat = New DevExpress.Utils.PointFloat(718.9999!, 198.0416!)
        Me.lblPDV2.Name = "lblPDV2"
        Me.lblPDV2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDV2.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblPDV2.StylePriority.UseBorders = False
        Me.lblPDV2.StylePriority.UseFont = False
        Me.lblPDV2.StylePriority.UseTextAlignment = False
        Me.lblPDV2.Text = " "
        Me.lblPDV2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPDV
        '
        Me.lblPDV.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblPDV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDV.LocationFloat = New DevExpress.Utils.PointFloat(718.9999!, 181.0416!)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDV.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblPDV.StylePriority.UseBorders = False
        Me.lblPDV.StylePriority.UseFont = False
        Me.lblPDV.StylePriority.UseTextAlignment = False
        Me.lblPDV.Text = "lblPDV"
        Me.lblPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 164.0417!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(28.12499!, 16.99998!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = " "
        '
        'lblRBr
        '
        Me.lblRBr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 181.0417!)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBr.SizeF = New System.Drawing.SizeF(28.12499!, 16.99998!)
        Me.lblRBr.StylePriority.UseFont = False
        Me.lblRBr.Text = "lblRBr"
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 198.0417!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(28.12499!, 17.0!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = " "
        '
        'lblTarifa
        '
        Me.lblTarifa.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblTarifa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTarifa.LocationFloat = New DevExpress.Utils.PointFloat(216.1458!, 198.0416!)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTarifa.SizeF = New System.Drawing.SizeF(116.771!, 17.00002!)
        Me.lblTarifa.StylePriority.UseBorders = False
        Me.lblTarifa.StylePriority.UseFont = False
        Me.lblTarifa.Text = "lblTarifa"
        '
        'lblMPC
        '
        Me.lblMPC.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMPC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPC.LocationFloat = New DevExpress.Utils.PointFloat(981.4999!, 181.0417!)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPC.SizeF = New System.Drawing.SizeF(87.5!, 33.99991!)
        Me.lblMPC.StylePriority.UseBorders = False
        Me.lblMPC.StylePriority.UseFont = False
        Me.lblMPC.StylePriority.UsePadding = False
        Me.lblMPC.StylePriority.UseTextAlignment = False
        Me.lblMPC.Text = "lblMPC"
        Me.lblMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblVPC
        '
        Me.lblVPC.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblVPC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVPC.LocationFloat = New DevExpress.Utils.PointFloat(894.0!, 181.0417!)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblVPC.SizeF = New System.Drawing.SizeF(87.5!, 33.99991!)
        Me.lblVPC.StylePriority.UseBorders = False
        Me.lblVPC.StylePriority.UseFont = False
        Me.lblVPC.StylePriority.UsePadding = False
        Me.lblVPC.StylePriority.UseTextAlignment = False
        Me.lblVPC.Text = "lblVPC"
        Me.lblVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMarza
        '
        Me.lblMarza.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblMarza.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarza.LocationFloat = New DevExpress.Utils.PointFloat(806.5!, 181.0417!)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarza.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblMarza.StylePriority.UseBorders = False
        Me.lblMarza.StylePriority.UseFont = False
        Me.lblMarza.StylePriority.UseTextAlignment = False
        Me.lblMarza.Text = "lblMarza"
        Me.lblMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMarzaV
        '
        Me.lblMarzaV.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMarzaV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarzaV.LocationFloat = New DevExpress.Utils.PointFloat(806.5!, 198.0417!)
        Me.lblMarzaV.Name = "lblMarzaV"
        Me.lblMarzaV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaV.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblMarzaV.StylePriority.UseBorders = False
        Me.lblMarzaV.StylePriority.UseFont = False
        Me.lblMarzaV.StylePriority.UseTextAlignment = False
        Me.lblMarzaV.Text = " "
        Me.lblMarzaV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNC
        '
        Me.lblNC.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblNC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNC.LocationFloat = New DevExpress.Utils.PointFloat(631.4999!, 181.0417!)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNC.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblNC.StylePriority.UseBorders = False
        Me.lblNC.StylePriority.UseFont = False
        Me.lblNC.StylePriority.UseTextAlignment = False
        Me.lblNC.Text = "lblNC"
        Me.lblNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNV
        '
        Me.lblNV.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNV.LocationFloat = New DevExpress.Utils.PointFloat(631.4999!, 198.0417!)
        Me.lblNV.Name = "lblNV"
        Me.lblNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNV.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblNV.StylePriority.UseBorders = False
        Me.lblNV.StylePriority.UseFont = False
        Me.lblNV.StylePriority.UseTextAlignment = False
        Me.lblNV.Text = " "
        Me.lblNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKM
        '
        Me.lblKM.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(493.3333!, 164.0416!)
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(575.6666!, 17.0!)
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = " lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblZavisni
        '
        Me.lblZavisni.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZavisni.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZavisni.LocationFloat = New DevExpress.Utils.PointFloat(554.9374!, 181.0417!)
        Me.lblZavisni.Name = "lblZavisni"
        Me.lblZavisni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblZavisni.SizeF = New System.Drawing.SizeF(76.5625!, 34.00002!)
        Me.lblZavisni.StylePriority.UseBorders = False
        Me.lblZavisni.StylePriority.UseFont = False
        Me.lblZavisni.StylePriority.UsePadding = False
        Me.lblZavisni.StylePriority.UseTextAlignment = False
        Me.lblZavisni.Text = "lblZavisni"
        Me.lblZavisni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblValuta2
        '
        Me.lblValuta2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblValuta2.CanGrow = False
        Me.lblValuta2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblValuta2.LocationFloat = New DevExpress.Utils.PointFloat(413.125!, 164.0416!)
        Me.lblValuta2.Name = "lblValuta2"
        Me.lblValuta2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta2.SizeF = New System.Drawing.SizeF(80.20834!, 17.0!)
        Me.lblValuta2.StylePriority.UseBorders = False
        Me.lblValuta2.StylePriority.UseFont = False
        Me.lblValuta2.StylePriority.UseTextAlignment = False
        Me.lblValuta2.Text = "[RMZ_VALUTA]"
        Me.lblValuta2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFC
        '
        Me.lblFC.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFC.LocationFloat = New DevExpress.Utils.PointFloat(413.125!, 181.0415!)
        Me.lblFC.Name = "lblFC"
        Me.lblFC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblFC.SizeF = New System.Drawing.SizeF(80.20831!, 34.00002!)
        Me.lblFC.StylePriority.UseBorders = False
        Me.lblFC.StylePriority.UseFont = False
        Me.lblFC.StylePriority.UsePadding = False
        Me.lblFC.StylePriority.UseTextAlignment = False
        Me.lblFC.Text = "lblFC"
        Me.lblFC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 164.0416!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(80.20831!, 16.99998!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = " "
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKolicina
        '
        Me.lblKolicina.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 181.0416!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(80.20828!, 17.0!)
        Me.lblKolicina.StylePriority.UseBorders = False
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "lblKolicina"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPopustPos
        '
        Me.lblPopustPos.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPopustPos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPopustPos.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 198.0416!)
        Me.lblPopustPos.Name = "lblPopustPos"
        Me.lblPopustPos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopustPos.SizeF = New System.Drawing.SizeF(80.20831!, 17.0!)
        Me.lblPopustPos.StylePriority.UseBorders = False
        Me.lblPopustPos.StylePriority.UseFont = False
        Me.lblPopustPos.StylePriority.UseTextAlignment = False
        Me.lblPopustPos.Text = "lblPopustPos"
        Me.lblPopustPos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(128.125!, 164.0417!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 2, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(204.7917!, 33.99998!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblJM
        '
        Me.lblJM.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(128.125!, 198.0416!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(88.0208!, 17.0!)
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.Text = "lblJM"
        '
        'lblKataloski
        '
        Me.lblKataloski.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKataloski.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKataloski.LocationFloat = New DevExpress.Utils.PointFloat(28.12498!, 198.0416!)
        Me.lblKataloski.Name = "lblKataloski"
        Me.lblKataloski.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKataloski.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.lblKataloski.StylePriority.UseBorders = False
        Me.lblKataloski.StylePriority.UseFont = False
        Me.lblKataloski.Text = "lblKataloski"
        '
        'lblSifra
        '
        Me.lblSifra.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(28.12498!, 181.0416!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(100.0!, 16.99998!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.Text = "lblSifra"
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(28.125!, 164.0417!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(99.99998!, 16.99998!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = " "
        '
        'fldValuta
        '
        Me.fldValuta.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_VALUTA")})
        Me.fldValuta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.fldValuta.LocationFloat = New DevExpress.Utils.PointFloat(640.625!, 131.0417!)
        Me.fldValuta.Name = "fldValuta"
        Me.fldValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldValuta.SizeF = New System.Drawing.SizeF(418.375!, 18.0!)
        Me.fldValuta.StylePriority.UseFont = False
        Me.fldValuta.Text = "fldValuta"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(640.625!, 113.0417!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(418.3751!, 18.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "[RMZ_PARTNER] - [P_NAZIV] [PARTNERGRAD]"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(110.0001!, 131.0417!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(395.2083!, 18.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "[RMZ_OBRJED] - [OJ_NAZIV]"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 113.0417!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(395.2084!, 18.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "[RMZ_SKLADISTE] - [SKL_NAZIV]"
        '
        'fldFaktura
        '
        Me.fldFaktura.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOKPRATECI")})
        Me.fldFaktura.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.fldFaktura.LocationFloat = New DevExpress.Utils.PointFloat(640.625!, 77.04166!)
        Me.fldFaktura.Name = "fldFaktura"
        Me.fldFaktura.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFaktura.SizeF = New System.Drawing.SizeF(208.3333!, 18.0!)
        Me.fldFaktura.StylePriority.UseFont = False
        Me.fldFaktura.Text = "fldFaktura"
        '
        'fldDatumFakture
        '
        Me.fldDatumFakture.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DATDOKPRATECI", "{0:dd.MM.yyyy}")})
        Me.fldDatumFakture.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.fldDatumFakture.LocationFloat = New DevExpress.Utils.PointFloat(640.625!, 95.04166!)
        Me.fldDatumFakture.Name = "fldDatumFakture"
        Me.fldDatumFakture.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldDatumFakture.SizeF = New System.Drawing.SizeF(208.3333!, 18.0!)
        Me.fldDatumFakture.StylePriority.UseFont = False
        Me.fldDatumFakture.Text = "fldDatumFakture"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DATDOK", "{0:dd.MM.yyyy}")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 95.04169!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(238.5417!, 18.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOK")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 77.04169!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(238.5417!, 18.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'lblValuta
        '
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 131.0417!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(135.4167!, 18.0!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.Text = "lblValuta"
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDobavljac.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 113.0417!)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDobavljac.SizeF = New System.Drawing.SizeF(135.4167!, 18.0!)
        Me.lblDobavljac.StylePriority.UseFont = False
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'lblDatumfakture
        '
        Me.lblDatumfakture.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatumfakture.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 95.04169!)
        Me.lblDatumfakture.Name = "lblDatumfakture"
        Me.lblDatumfakture.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumfakture.SizeF = New System.Drawing.SizeF(135.4167!, 18.0!)
        Me.lblDatumfakture.StylePriority.UseFont = False
        Me.lblDatumfakture.Text = "lblDatumfakture"
        '
        'lblFaktura
        '
        Me.lblFaktura.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFaktura.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 77.04166!)
        Me.lblFaktura.Name = "lblFaktura"
        Me.lblFaktura.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFaktura.SizeF = New System.Drawing.SizeF(135.4167!, 18.0!)
        Me.lblFaktura.StylePriority.UseFont = False
        Me.lblFaktura.Text = "lblFaktura"
        '
        'lblObrJed
        '
        Me.lblObrJed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblObrJed.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 131.0417!)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrJed.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblObrJed.StylePriority.UseFont = False
        Me.lblObrJed.Text = "lblObrJed"
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSkladiste.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 113.0417!)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSkladiste.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblSkladiste.StylePriority.UseFont = False
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'lblDatum
        '
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 95.04169!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.Text = "lblDatum"
        '
        'lblBroj
        '
        Me.lblBroj.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBroj.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 77.04167!)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBroj.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblBroj.StylePriority.UseFont = False
        Me.lblBroj.Text = "lblBroj"
        '
        'txtTitle
        '
        Me.txtTitle.CanGrow = False
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(281.875!, 33.33333!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(453.7916!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UsePadding = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "kalk cijena"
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
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(918.7501!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtUser, Me.XrPageInfo1, Me.txtCopyRight})
        Me.PageFooter.HeightF = 28.125!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(568.9999!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(500.0001!, 17.29157!)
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
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(468.9999!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPopustSuma, Me.lblPopustOpis, Me.lblFVOpis, Me.XrLabel8, Me.lblZT, Me.lblFVNetoOpis, Me.lblFVNetoSuma, Me.fldNapomena, Me.lblFVSuma, Me.lblZavisniSuma, Me.fldUlazniPDV, Me.lblIzlazniPDV, Me.fldIzlazniPDV, Me.lblUlazniPDV, Me.XrLabel20, Me.fldsumUlazMarzaV, Me.fldSumVPV, Me.fldSumMPV})
        Me.GroupFooter1.HeightF = 115.2083!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblPopustSuma
        '
        Me.lblPopustSuma.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPopustSuma.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPopustSuma.LocationFloat = New DevExpress.Utils.PointFloat(382.3959!, 34.00002!)
        Me.lblPopustSuma.Name = "lblPopustSuma"
        Me.lblPopustSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopustSuma.SizeF = New System.Drawing.SizeF(110.9374!, 17.0!)
        Me.lblPopustSuma.StylePriority.UseBorders = False
        Me.lblPopustSuma.StylePriority.UseFont = False
        Me.lblPopustSuma.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblPopustSuma.Summary = XrSummary2
        Me.lblPopustSuma.Text = "lblPopustSuma"
        Me.lblPopustSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPopustOpis
        '
        Me.lblPopustOpis.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPopustOpis.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPopustOpis.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 34.00002!)
        Me.lblPopustOpis.Name = "lblPopustOpis"
        Me.lblPopustOpis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopustOpis.SizeF = New System.Drawing.SizeF(142.8126!, 17.0!)
        Me.lblPopustOpis.StylePriority.UseBorders = False
        Me.lblPopustOpis.StylePriority.UseFont = False
        Me.lblPopustOpis.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblPopustOpis.Summary = XrSummary3
        Me.lblPopustOpis.Text = "lblFVNetoOpis"
        Me.lblPopustOpis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFVOpis
        '
        Me.lblFVOpis.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblFVOpis.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblFVOpis.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblFVOpis.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 0.0!)
        Me.lblFVOpis.Name = "lblFVOpis"
        Me.lblFVOpis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFVOpis.SizeF = New System.Drawing.SizeF(382.3959!, 17.0!)
        Me.lblFVOpis.StylePriority.UseBorders = False
        Me.lblFVOpis.StylePriority.UseFont = False
        Me.lblFVOpis.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblFVOpis.Summary = XrSummary4
        Me.lblFVOpis.Text = "lblFVOpis"
        Me.lblFVOpis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMARZAV")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(493.3333!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(61.60406!, 17.0!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel8.Summary = XrSummary5
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZT
        '
        Me.lblZT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblZT.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblZT.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lblZT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 59.2083!)
        Me.lblZT.Multiline = True
        Me.lblZT.Name = "lblZT"
        Me.lblZT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZT.SizeF = New System.Drawing.SizeF(757.0001!, 23.0!)
        Me.lblZT.StylePriority.UseBorderDashStyle = False
        Me.lblZT.StylePriority.UseBorders = False
        Me.lblZT.StylePriority.UseFont = False
        Me.lblZT.StylePriority.UseTextAlignment = False
        Me.lblZT.Text = "lblZT"
        Me.lblZT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblZT.Visible = False
        '
        'lblFVNetoOpis
        '
        Me.lblFVNetoOpis.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFVNetoOpis.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblFVNetoOpis.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 17.00001!)
        Me.lblFVNetoOpis.Name = "lblFVNetoOpis"
        Me.lblFVNetoOpis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFVNetoOpis.SizeF = New System.Drawing.SizeF(142.8126!, 17.0!)
        Me.lblFVNetoOpis.StylePriority.UseBorders = False
        Me.lblFVNetoOpis.StylePriority.UseFont = False
        Me.lblFVNetoOpis.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblFVNetoOpis.Summary = XrSummary6
        Me.lblFVNetoOpis.Text = "lblFVNetoOpis"
        Me.lblFVNetoOpis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFVNetoSuma
        '
        Me.lblFVNetoSuma.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFVNetoSuma.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblFVNetoSuma.LocationFloat = New DevExpress.Utils.PointFloat(382.3959!, 17.00001!)
        Me.lblFVNetoSuma.Name = "lblFVNetoSuma"
        Me.lblFVNetoSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFVNetoSuma.SizeF = New System.Drawing.SizeF(110.9374!, 17.0!)
        Me.lblFVNetoSuma.StylePriority.UseBorders = False
        Me.lblFVNetoSuma.StylePriority.UseFont = False
        Me.lblFVNetoSuma.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblFVNetoSuma.Summary = XrSummary7
        Me.lblFVNetoSuma.Text = "lblFVNetoSuma"
        Me.lblFVNetoSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldNapomena
        '
        Me.fldNapomena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_NAPOMENA")})
        Me.fldNapomena.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNapomena.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 82.20831!)
        Me.fldNapomena.Multiline = True
        Me.fldNapomena.Name = "fldNapomena"
        Me.fldNapomena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNapomena.SizeF = New System.Drawing.SizeF(757.0!, 23.0!)
        Me.fldNapomena.StylePriority.UseFont = False
        Me.fldNapomena.Text = "fldNapomena"
        '
        'lblFVSuma
        '
        Me.lblFVSuma.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblFVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblFVSuma.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblFVSuma.LocationFloat = New DevExpress.Utils.PointFloat(382.3959!, 0.0!)
        Me.lblFVSuma.Name = "lblFVSuma"
        Me.lblFVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFVSuma.SizeF = New System.Drawing.SizeF(110.9374!, 17.0!)
        Me.lblFVSuma.StylePriority.UseBorders = False
        Me.lblFVSuma.StylePriority.UseFont = False
        Me.lblFVSuma.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblFVSuma.Summary = XrSummary8
        Me.lblFVSuma.Text = "lblFVSuma"
        Me.lblFVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZavisniSuma
        '
        Me.lblZavisniSuma.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblZavisniSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblZavisniSuma.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblZavisniSuma.LocationFloat = New DevExpress.Utils.PointFloat(554.9374!, 0.0!)
        Me.lblZavisniSuma.Name = "lblZavisniSuma"
        Me.lblZavisniSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZavisniSuma.SizeF = New System.Drawing.SizeF(76.5625!, 17.0!)
        Me.lblZavisniSuma.StylePriority.UseBorders = False
        Me.lblZavisniSuma.StylePriority.UseFont = False
        Me.lblZavisniSuma.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        Me.lblZavisniSuma.Summary = XrSummary10
        Me.lblZavisniSuma.Text = "lblZavisniSuma"
        Me.lblZavisniSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUlazniPDV
        '
        Me.fldUlazniPDV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_PDVDA")})
        Me.fldUlazniPDV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldUlazniPDV.LocationFloat = New DevExpress.Utils.PointFloat(981.4999!, 37.99998!)
        Me.fldUlazniPDV.Name = "fldUlazniPDV"
        Me.fldUlazniPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlazniPDV.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.fldUlazniPDV.StylePriority.UseFont = False
        Me.fldUlazniPDV.StylePriority.UseTextAlignment = False
        Me.fldUlazniPDV.Text = "fldUlazniPDV"
        Me.fldUlazniPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblIzlazniPDV
        '
        Me.lblIzlazniPDV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblIzlazniPDV.LocationFloat = New DevExpress.Utils.PointFloat(881.4999!, 54.99999!)
        Me.lblIzlazniPDV.Name = "lblIzlazniPDV"
        Me.lblIzlazniPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzlazniPDV.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.lblIzlazniPDV.StylePriority.UseFont = False
        Me.lblIzlazniPDV.Text = "lblIzlazniPDV"
        '
        'fldIzlazniPDV
        '
        Me.fldIzlazniPDV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldIzlazniPDV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV")})
        Me.fldIzlazniPDV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldIzlazniPDV.LocationFloat = New DevExpress.Utils.PointFloat(981.4998!, 55.0!)
        Me.fldIzlazniPDV.Name = "fldIzlazniPDV"
        Me.fldIzlazniPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIzlazniPDV.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.fldIzlazniPDV.StylePriority.UseBorders = False
        Me.fldIzlazniPDV.StylePriority.UseFont = False
        Me.fldIzlazniPDV.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldIzlazniPDV.Summary = XrSummary11
        Me.fldIzlazniPDV.Text = "fldIzlazniPDV"
        Me.fldIzlazniPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUlazniPDV
        '
        Me.lblUlazniPDV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblUlazniPDV.LocationFloat = New DevExpress.Utils.PointFloat(881.4999!, 37.99998!)
        Me.lblUlazniPDV.Name = "lblUlazniPDV"
        Me.lblUlazniPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUlazniPDV.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.lblUlazniPDV.StylePriority.UseFont = False
        Me.lblUlazniPDV.Text = "lblUlazniPDV"
        '
        'XrLabel20
        '
        Me.XrLabel20.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(631.4999!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel20.Summary = XrSummary12
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldsumUlazMarzaV
        '
        Me.fldsumUlazMarzaV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.fldsumUlazMarzaV.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldsumUlazMarzaV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV")})
        Me.fldsumUlazMarzaV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldsumUlazMarzaV.LocationFloat = New DevExpress.Utils.PointFloat(719.0!, 0.0!)
        Me.fldsumUlazMarzaV.Name = "fldsumUlazMarzaV"
        Me.fldsumUlazMarzaV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldsumUlazMarzaV.SizeF = New System.Drawing.SizeF(174.9999!, 17.0!)
        Me.fldsumUlazMarzaV.StylePriority.UseBorders = False
        Me.fldsumUlazMarzaV.StylePriority.UseFont = False
        Me.fldsumUlazMarzaV.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldsumUlazMarzaV.Summary = XrSummary13
        Me.fldsumUlazMarzaV.Text = "fldsumUlazMarzaV"
        Me.fldsumUlazMarzaV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumVPV
        '
        Me.fldSumVPV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.fldSumVPV.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumVPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV")})
        Me.fldSumVPV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumVPV.LocationFloat = New DevExpress.Utils.PointFloat(893.9999!, 0.0!)
        Me.fldSumVPV.Name = "fldSumVPV"
        Me.fldSumVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumVPV.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.fldSumVPV.StylePriority.UseBorders = False
        Me.fldSumVPV.StylePriority.UseFont = False
        Me.fldSumVPV.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumVPV.Summary = XrSummary15
        Me.fldSumVPV.Text = "fldSumVPV"
        Me.fldSumVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumMPV
        '
        Me.fldSumMPV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.fldSumMPV.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumMPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV")})
        Me.fldSumMPV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumMPV.LocationFloat = New DevExpress.Utils.PointFloat(981.4999!, 0.0!)
        Me.fldSumMPV.Name = "fldSumMPV"
        Me.fldSumMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumMPV.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.fldSumMPV.StylePriority.UseBorders = False
        Me.fldSumMPV.StylePriority.UseFont = False
        Me.fldSumMPV.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumMPV.Summary = XrSummary16
        Me.fldSumMPV.Text = "fldSumMPV"
        Me.fldSumMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GFPotpisi
        '
        Me.GFPotpisi.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblKreirao2, Me.XrPageBreak1, Me.lblKontrolisao, Me.lblKreirao})
        Me.GFPotpisi.Level = 1
        Me.GFPotpisi.Name = "GFPotpisi"
        Me.GFPotpisi.PrintAtBottom = True
        '
        'lblKreirao2
        '
        Me.lblKreirao2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKreirao2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblKreirao2.LocationFloat = New DevExpress.Utils.PointFloat(53.74999!, 70.00002!)
        Me.lblKreirao2.Name = "lblKreirao2"
        Me.lblKreirao2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKreirao2.SizeF = New System.Drawing.SizeF(279.1667!, 20.0!)
        Me.lblKreirao2.StylePriority.UseBorderDashStyle = False
        Me.lblKreirao2.StylePriority.UseBorders = False
        Me.lblKreirao2.StylePriority.UseTextAlignment = False
        Me.lblKreirao2.Text = "lblKreirao2"
        Me.lblKreirao2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 96.0!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'lblKontrolisao
        '
        Me.lblKontrolisao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKontrolisao.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblKontrolisao.LocationFloat = New DevExpress.Utils.PointFloat(702.3332!, 47.00003!)
        Me.lblKontrolisao.Name = "lblKontrolisao"
        Me.lblKontrolisao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKontrolisao.SizeF = New System.Drawing.SizeF(279.1667!, 23.0!)
        Me.lblKontrolisao.StylePriority.UseBorderDashStyle = False
        Me.lblKontrolisao.StylePriority.UseBorders = False
        Me.lblKontrolisao.StylePriority.UseTextAlignment = False
        Me.lblKontrolisao.Text = "lblKontrolisao"
        Me.lblKontrolisao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKreirao
        '
        Me.lblKreirao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKreirao.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblKreirao.LocationFloat = New DevExpress.Utils.PointFloat(53.74999!, 47.00003!)
        Me.lblKreirao.Name = "lblKreirao"
        Me.lblKreirao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKreirao.SizeF = New System.Drawing.SizeF(279.1667!, 23.0!)
        Me.lblKreirao.StylePriority.UseBorderDashStyle = False
        Me.lblKreirao.StylePriority.UseBorders = False
        Me.lblKreirao.StylePriority.UseTextAlignment = False
        Me.lblKreirao.Text = "lblKreirao"
        Me.lblKreirao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFCKMP, Me.lblSifraP, Me.XrLabel51, Me.lblRBrP, Me.XrLabel49, Me.XrLabel48, Me.lblMPCP, Me.lblVPCP, Me.lblMarzaP, Me.lblMarzaVP, Me.lblNCP, Me.lblNVP, Me.lblKMP, Me.lblZavisniP, Me.lblValuta2P, Me.lblFCP, Me.XrLabel33, Me.lblKolicinaP, Me.lblPopustPosP, Me.lblNazivP, Me.XrLabel29, Me.lblKataloskiP, Me.XrLabel27, Me.lblPDVP, Me.lblPDV2P})
        Me.PageHeader.HeightF = 80.20834!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblFCKMP
        '
        Me.lblFCKMP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFCKMP.CanGrow = False
        Me.lblFCKMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFCKMP.LocationFloat = New DevExpress.Utils.PointFloat(493.3333!, 46.20819!)
        Me.lblFCKMP.Name = "lblFCKMP"
        Me.lblFCKMP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblFCKMP.SizeF = New System.Drawing.SizeF(61.60406!, 34.00002!)
        Me.lblFCKMP.StylePriority.UseBorders = False
        Me.lblFCKMP.StylePriority.UseFont = False
        Me.lblFCKMP.StylePriority.UsePadding = False
        Me.lblFCKMP.StylePriority.UseTextAlignment = False
        Me.lblFCKMP.Text = "lblFCKMP"
        Me.lblFCKMP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSifraP
        '
        Me.lblSifraP.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblSifraP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifraP.LocationFloat = New DevExpress.Utils.PointFloat(28.12503!, 46.20832!)
        Me.lblSifraP.Name = "lblSifraP"
        Me.lblSifraP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifraP.SizeF = New System.Drawing.SizeF(100.0!, 16.99998!)
        Me.lblSifraP.StylePriority.UseBorders = False
        Me.lblSifraP.StylePriority.UseFont = False
        Me.lblSifraP.Text = "lblSifra"
        '
        'XrLabel51
        '
        Me.XrLabel51.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.20833!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(28.12499!, 16.99998!)
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.Text = " "
        '
        'lblRBrP
        '
        Me.lblRBrP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBrP.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.20832!)
        Me.lblRBrP.Name = "lblRBrP"
        Me.lblRBrP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBrP.SizeF = New System.Drawing.SizeF(28.12499!, 16.99998!)
        Me.lblRBrP.StylePriority.UseFont = False
        Me.lblRBrP.Text = "lblRBr"
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 63.20831!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(28.12499!, 17.0!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = " "
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(216.1458!, 63.2082!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(116.771!, 17.00002!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.Text = "  "
        '
        'lblMPCP
        '
        Me.lblMPCP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMPCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPCP.LocationFloat = New DevExpress.Utils.PointFloat(981.4999!, 46.20832!)
        Me.lblMPCP.Name = "lblMPCP"
        Me.lblMPCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPCP.SizeF = New System.Drawing.SizeF(87.5!, 33.9999!)
        Me.lblMPCP.StylePriority.UseBorders = False
        Me.lblMPCP.StylePriority.UseFont = False
        Me.lblMPCP.StylePriority.UsePadding = False
        Me.lblMPCP.StylePriority.UseTextAlignment = False
        Me.lblMPCP.Text = "lblMPC"
        Me.lblMPCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblVPCP
        '
        Me.lblVPCP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblVPCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVPCP.LocationFloat = New DevExpress.Utils.PointFloat(893.9999!, 46.20832!)
        Me.lblVPCP.Name = "lblVPCP"
        Me.lblVPCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblVPCP.SizeF = New System.Drawing.SizeF(87.5!, 33.9999!)
        Me.lblVPCP.StylePriority.UseBorders = False
        Me.lblVPCP.StylePriority.UseFont = False
        Me.lblVPCP.StylePriority.UsePadding = False
        Me.lblVPCP.StylePriority.UseTextAlignment = False
        Me.lblVPCP.Text = "lblVPC"
        Me.lblVPCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMarzaP
        '
        Me.lblMarzaP.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblMarzaP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarzaP.LocationFloat = New DevExpress.Utils.PointFloat(806.4999!, 46.20832!)
        Me.lblMarzaP.Name = "lblMarzaP"
        Me.lblMarzaP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaP.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblMarzaP.StylePriority.UseBorders = False
        Me.lblMarzaP.StylePriority.UseFont = False
        Me.lblMarzaP.StylePriority.UseTextAlignment = False
        Me.lblMarzaP.Text = "lblMarza"
        Me.lblMarzaP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMarzaVP
        '
        Me.lblMarzaVP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblMarzaVP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarzaVP.LocationFloat = New DevExpress.Utils.PointFloat(806.4999!, 63.20831!)
        Me.lblMarzaVP.Name = "lblMarzaVP"
        Me.lblMarzaVP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaVP.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblMarzaVP.StylePriority.UseBorders = False
        Me.lblMarzaVP.StylePriority.UseFont = False
        Me.lblMarzaVP.StylePriority.UseTextAlignment = False
        Me.lblMarzaVP.Text = " "
        Me.lblMarzaVP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNCP
        '
        Me.lblNCP.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblNCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNCP.LocationFloat = New DevExpress.Utils.PointFloat(631.4999!, 46.20832!)
        Me.lblNCP.Name = "lblNCP"
        Me.lblNCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNCP.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblNCP.StylePriority.UseBorders = False
        Me.lblNCP.StylePriority.UseFont = False
        Me.lblNCP.StylePriority.UseTextAlignment = False
        Me.lblNCP.Text = "lblNC"
        Me.lblNCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNVP
        '
        Me.lblNVP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNVP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNVP.LocationFloat = New DevExpress.Utils.PointFloat(631.4999!, 63.20831!)
        Me.lblNVP.Name = "lblNVP"
        Me.lblNVP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNVP.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblNVP.StylePriority.UseBorders = False
        Me.lblNVP.StylePriority.UseFont = False
        Me.lblNVP.StylePriority.UseTextAlignment = False
        Me.lblNVP.Text = " "
        Me.lblNVP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKMP
        '
        Me.lblKMP.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKMP.LocationFloat = New DevExpress.Utils.PointFloat(493.3333!, 29.20833!)
        Me.lblKMP.Name = "lblKMP"
        Me.lblKMP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKMP.SizeF = New System.Drawing.SizeF(575.6666!, 17.0!)
        Me.lblKMP.StylePriority.UseBorders = False
        Me.lblKMP.StylePriority.UseFont = False
        Me.lblKMP.StylePriority.UseTextAlignment = False
        Me.lblKMP.Text = " lblKM"
        Me.lblKMP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblZavisniP
        '
        Me.lblZavisniP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZavisniP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZavisniP.LocationFloat = New DevExpress.Utils.PointFloat(554.9374!, 46.20832!)
        Me.lblZavisniP.Name = "lblZavisniP"
        Me.lblZavisniP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblZavisniP.SizeF = New System.Drawing.SizeF(76.5625!, 34.00002!)
        Me.lblZavisniP.StylePriority.UseBorders = False
        Me.lblZavisniP.StylePriority.UseFont = False
        Me.lblZavisniP.StylePriority.UsePadding = False
        Me.lblZavisniP.StylePriority.UseTextAlignment = False
        Me.lblZavisniP.Text = "lblZavisni"
        Me.lblZavisniP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblValuta2P
        '
        Me.lblValuta2P.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblValuta2P.CanGrow = False
        Me.lblValuta2P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblValuta2P.LocationFloat = New DevExpress.Utils.PointFloat(413.125!, 29.20833!)
        Me.lblValuta2P.Name = "lblValuta2P"
        Me.lblValuta2P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta2P.SizeF = New System.Drawing.SizeF(80.20834!, 17.0!)
        Me.lblValuta2P.StylePriority.UseBorders = False
        Me.lblValuta2P.StylePriority.UseFont = False
        Me.lblValuta2P.StylePriority.UseTextAlignment = False
        Me.lblValuta2P.Text = "[RMZ_VALUTA]"
        Me.lblValuta2P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFCP
        '
        Me.lblFCP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFCP.LocationFloat = New DevExpress.Utils.PointFloat(413.125!, 46.20819!)
        Me.lblFCP.Name = "lblFCP"
        Me.lblFCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblFCP.SizeF = New System.Drawing.SizeF(80.20837!, 34.00002!)
        Me.lblFCP.StylePriority.UseBorders = False
        Me.lblFCP.StylePriority.UseFont = False
        Me.lblFCP.StylePriority.UsePadding = False
        Me.lblFCP.StylePriority.UseTextAlignment = False
        Me.lblFCP.Text = "lblFC"
        Me.lblFCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 29.20823!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(80.20828!, 16.99998!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = " "
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKolicinaP
        '
        Me.lblKolicinaP.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblKolicinaP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicinaP.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 46.20819!)
        Me.lblKolicinaP.Name = "lblKolicinaP"
        Me.lblKolicinaP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKolicinaP.SizeF = New System.Drawing.SizeF(80.20828!, 17.0!)
        Me.lblKolicinaP.StylePriority.UseBorders = False
        Me.lblKolicinaP.StylePriority.UseFont = False
        Me.lblKolicinaP.StylePriority.UseTextAlignment = False
        Me.lblKolicinaP.Text = "lblKoličina"
        Me.lblKolicinaP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPopustPosP
        '
        Me.lblPopustPosP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPopustPosP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPopustPosP.LocationFloat = New DevExpress.Utils.PointFloat(332.9167!, 63.20831!)
        Me.lblPopustPosP.Name = "lblPopustPosP"
        Me.lblPopustPosP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopustPosP.SizeF = New System.Drawing.SizeF(80.20828!, 17.0!)
        Me.lblPopustPosP.StylePriority.UseBorders = False
        Me.lblPopustPosP.StylePriority.UseFont = False
        Me.lblPopustPosP.StylePriority.UseTextAlignment = False
        Me.lblPopustPosP.Text = "lblPopustPos"
        Me.lblPopustPosP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNazivP
        '
        Me.lblNazivP.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblNazivP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivP.LocationFloat = New DevExpress.Utils.PointFloat(128.125!, 29.20823!)
        Me.lblNazivP.Name = "lblNazivP"
        Me.lblNazivP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 2, 100.0!)
        Me.lblNazivP.SizeF = New System.Drawing.SizeF(204.7917!, 33.99998!)
        Me.lblNazivP.StylePriority.UseBorders = False
        Me.lblNazivP.StylePriority.UseFont = False
        Me.lblNazivP.StylePriority.UsePadding = False
        Me.lblNazivP.StylePriority.UseTextAlignment = False
        Me.lblNazivP.Text = "lblNaziv"
        Me.lblNazivP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(128.125!, 63.20821!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(88.0208!, 17.0!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.Text = "  "
        '
        'lblKataloskiP
        '
        Me.lblKataloskiP.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKataloskiP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKataloskiP.LocationFloat = New DevExpress.Utils.PointFloat(28.12503!, 63.20831!)
        Me.lblKataloskiP.Name = "lblKataloskiP"
        Me.lblKataloskiP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKataloskiP.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.lblKataloskiP.StylePriority.UseBorders = False
        Me.lblKataloskiP.StylePriority.UseFont = False
        Me.lblKataloskiP.Text = "lblKataloski"
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(28.125!, 29.20833!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.Text = " "
        '
        'lblPDVP
        '
        Me.lblPDVP.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblPDVP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDVP.LocationFloat = New DevExpress.Utils.PointFloat(718.9999!, 46.20821!)
        Me.lblPDVP.Name = "lblPDVP"
        Me.lblPDVP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDVP.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblPDVP.StylePriority.UseBorders = False
        Me.lblPDVP.StylePriority.UseFont = False
        Me.lblPDVP.StylePriority.UseTextAlignment = False
        Me.lblPDVP.Text = "lblPDV"
        Me.lblPDVP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPDV2P
        '
        Me.lblPDV2P.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPDV2P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDV2P.LocationFloat = New DevExpress.Utils.PointFloat(718.9999!, 63.20822!)
        Me.lblPDV2P.Name = "lblPDV2P"
        Me.lblPDV2P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDV2P.SizeF = New System.Drawing.SizeF(87.5!, 17.0!)
        Me.lblPDV2P.StylePriority.UseBorders = False
        Me.lblPDV2P.StylePriority.UseFont = False
        Me.lblPDV2P.StylePriority.UseTextAlignment = False
        Me.lblPDV2P.Text = " "
        Me.lblPDV2P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RMKalkulacijeLReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.PageFooter, Me.GroupFooter1, Me.GFPotpisi, Me.PageHeader})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
