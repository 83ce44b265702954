<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMPrijenosnicaBarKodReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If (disposing) AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim EAN13Generator1 As DevExpress.XtraPrinting.BarCode.EAN13Generator = New DevExpress.XtraPrinting.BarCode.EAN13Generator()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.fldMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorezV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorez = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblBarKod = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.lblBarkodP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBRP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicinaP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPCP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezP = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorezVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPVSuma = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblPrimio = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPredao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKreirao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrBarCode1, Me.fldMPV, Me.fldPorezV, Me.fldMPC, Me.fldPorez, Me.fldKolicina, Me.fldNaziv, Me.XrLabel5})
        Me.Detail.HeightF = 61.97918!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrBarCode1
        '
        Me.XrBarCode1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrBarCode1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrBarCode1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_UNESENIBARKOD")})
        Me.XrBarCode1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(39.58332!, 10.00001!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(236.2709!, 51.97916!)
        Me.XrBarCode1.StylePriority.UseBorderDashStyle = False
        Me.XrBarCode1.StylePriority.UseBorders = False
        Me.XrBarCode1.StylePriority.UseFont = False
        Me.XrBarCode1.Symbology = EAN13Generator1
        Me.XrBarCode1.Text = "XrBarCode1"
        '
        'fldMPV
        '
        Me.fldMPV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldMPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldMPV.CanGrow = False
        Me.fldMPV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMPV", "{0:n2}")})
        Me.fldMPV.LocationFloat = New DevExpress.Utils.PointFloat(654.9998!, 27.41667!)
        Me.fldMPV.Name = "fldMPV"
        Me.fldMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPV.SizeF = New System.Drawing.SizeF(82.0!, 34.56249!)
        Me.fldMPV.StylePriority.UseBorderDashStyle = False
        Me.fldMPV.StylePriority.UseBorders = False
        Me.fldMPV.StylePriority.UseTextAlignment = False
        Me.fldMPV.Text = "fldMPV"
        Me.fldMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPorezV
        '
        Me.fldPorezV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPorezV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldPorezV.CanGrow = False
        Me.fldPorezV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZPOREZV", "{0:n2}")})
        Me.fldPorezV.LocationFloat = New DevExpress.Utils.PointFloat(594.3542!, 27.41667!)
        Me.fldPorezV.Name = "fldPorezV"
        Me.fldPorezV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorezV.SizeF = New System.Drawing.SizeF(60.64581!, 34.56249!)
        Me.fldPorezV.StylePriority.UseBorderDashStyle = False
        Me.fldPorezV.StylePriority.UseBorders = False
        Me.fldPorezV.StylePriority.UseTextAlignment = False
        Me.fldPorezV.Text = "fldPorezV"
        Me.fldPorezV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMPC
        '
        Me.fldMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladMPC", "{0:n2}")})
        Me.fldMPC.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldMPC.LocationFloat = New DevExpress.Utils.PointFloat(655.0001!, 10.00001!)
        Me.fldMPC.Name = "fldMPC"
        Me.fldMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPC.SizeF = New System.Drawing.SizeF(81.99988!, 17.0!)
        Me.fldMPC.StylePriority.UseFont = False
        Me.fldMPC.StylePriority.UseTextAlignment = False
        Me.fldMPC.Text = "fldMPC"
        Me.fldMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldPorez
        '
        Me.fldPorez.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladPorez", "{0:n2}")})
        Me.fldPorez.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldPorez.LocationFloat = New DevExpress.Utils.PointFloat(594.3543!, 10.00001!)
        Me.fldPorez.Name = "fldPorez"
        Me.fldPorez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorez.SizeF = New System.Drawing.SizeF(60.64581!, 17.0!)
        Me.fldPorez.StylePriority.UseFont = False
        Me.fldPorez.StylePriority.UseTextAlignment = False
        Me.fldPorez.Text = "fldPorez"
        Me.fldPorez.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicina
        '
        Me.fldKolicina.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKolicina.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldKolicina.CanGrow = False
        Me.fldKolicina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZ", "{0:n2}")})
        Me.fldKolicina.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldKolicina.LocationFloat = New DevExpress.Utils.PointFloat(514.3542!, 10.00001!)
        Me.fldKolicina.Name = "fldKolicina"
        Me.fldKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicina.SizeF = New System.Drawing.SizeF(80.0!, 51.97916!)
        Me.fldKolicina.StylePriority.UseBorderDashStyle = False
        Me.fldKolicina.StylePriority.UseBorders = False
        Me.fldKolicina.StylePriority.UseFont = False
        Me.fldKolicina.StylePriority.UseTextAlignment = False
        Me.fldKolicina.Text = "fldKolicina"
        Me.fldKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNaziv
        '
        Me.fldNaziv.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNaziv.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldNaziv.CanGrow = False
        Me.fldNaziv.LocationFloat = New DevExpress.Utils.PointFloat(275.8542!, 9.999974!)
        Me.fldNaziv.Name = "fldNaziv"
        Me.fldNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNaziv.SizeF = New System.Drawing.SizeF(238.4999!, 35.97921!)
        Me.fldNaziv.StylePriority.UseBorderDashStyle = False
        Me.fldNaziv.StylePriority.UseBorders = False
        Me.fldNaziv.Text = "[RMS_SIFRA]-[ART_NAZIV] ([ART_JM]) [RMS_TARIFA]: [RMS_POREZPOS!n0]"
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(39.58332!, 51.97916!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel5.Summary = XrSummary1
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBarKod, Me.lblGrad, Me.lblAdresa, Me.lblPorez, Me.lblMPC, Me.lblKolicina, Me.lblRBr, Me.XrLabel49, Me.lblNaziv, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.lblDatum, Me.lblBroj, Me.lblSaSkladista, Me.lblNaSkladiste, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 247.9172!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblBarKod
        '
        Me.lblBarKod.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblBarKod.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblBarKod.CanGrow = False
        Me.lblBarKod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBarKod.LocationFloat = New DevExpress.Utils.PointFloat(39.58332!, 213.9168!)
        Me.lblBarKod.Name = "lblBarKod"
        Me.lblBarKod.Padding = New DevExpress.XtraPrinting.PaddingInfo(16, 2, 2, 0, 100.0!)
        Me.lblBarKod.SizeF = New System.Drawing.SizeF(236.2709!, 33.99997!)
        Me.lblBarKod.StylePriority.UseBorders = False
        Me.lblBarKod.StylePriority.UseFont = False
        Me.lblBarKod.StylePriority.UsePadding = False
        Me.lblBarKod.StylePriority.UseTextAlignment = False
        Me.lblBarKod.Text = "lblBarkod"
        Me.lblBarKod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'lblPorez
        '
        Me.lblPorez.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPorez.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPorez.CanGrow = False
        Me.lblPorez.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorez.LocationFloat = New DevExpress.Utils.PointFloat(594.3542!, 213.9171!)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorez.SizeF = New System.Drawing.SizeF(60.64587!, 34.00002!)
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
        Me.lblMPC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPC.LocationFloat = New DevExpress.Utils.PointFloat(654.9999!, 213.9172!)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPC.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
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
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(514.3542!, 213.9168!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(80.0!, 33.99992!)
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
        Me.lblRBr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 213.9169!)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblRBr.SizeF = New System.Drawing.SizeF(39.58332!, 16.99998!)
        Me.lblRBr.StylePriority.UseBorders = False
        Me.lblRBr.StylePriority.UseFont = False
        Me.lblRBr.StylePriority.UsePadding = False
        Me.lblRBr.StylePriority.UseTextAlignment = False
        Me.lblRBr.Text = "lblRBr"
        Me.lblRBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblRBr.WordWrap = False
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.9172!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(39.58332!, 17.0!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = " "
        '
        'lblNaziv
        '
        Me.lblNaziv.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(275.8542!, 213.9167!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(238.4999!, 33.99997!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.XrLabel4.Text = "[NaSkladID] - [NaSkladNaziv] [NaSkladAdresa] [NaSkladGrad] [NaSkladTel]  JIB:[Na" & _
    "SkladJIB]"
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
        Me.XrLabel3.Text = "[SaSkladID] - [SaSkladNaziv] [SaSkladAdresa] [SaSkladGrad] [SaSkladTel]  JIB:[Sa" & _
    "SkladJIB]"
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
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBarkodP, Me.lblNazivP, Me.XrLabel9, Me.lblRBRP, Me.lblKolicinaP, Me.lblMPCP, Me.lblPorezP})
        Me.PageHeader.HeightF = 67.36123!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportHeader
        '
        'lblBarkodP
        '
        Me.lblBarkodP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblBarkodP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblBarkodP.CanGrow = False
        Me.lblBarkodP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBarkodP.LocationFloat = New DevExpress.Utils.PointFloat(39.58332!, 33.36124!)
        Me.lblBarkodP.Name = "lblBarkodP"
        Me.lblBarkodP.Padding = New DevExpress.XtraPrinting.PaddingInfo(16, 2, 2, 0, 100.0!)
        Me.lblBarkodP.SizeF = New System.Drawing.SizeF(236.2709!, 33.99997!)
        Me.lblBarkodP.StylePriority.UseBorders = False
        Me.lblBarkodP.StylePriority.UseFont = False
        Me.lblBarkodP.StylePriority.UsePadding = False
        Me.lblBarkodP.StylePriority.UseTextAlignment = False
        Me.lblBarkodP.Text = "lblBarkodP"
        Me.lblBarkodP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNazivP
        '
        Me.lblNazivP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNazivP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNazivP.CanGrow = False
        Me.lblNazivP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivP.LocationFloat = New DevExpress.Utils.PointFloat(275.8542!, 33.36124!)
        Me.lblNazivP.Name = "lblNazivP"
        Me.lblNazivP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNazivP.SizeF = New System.Drawing.SizeF(238.4999!, 33.99997!)
        Me.lblNazivP.StylePriority.UseBorders = False
        Me.lblNazivP.StylePriority.UseFont = False
        Me.lblNazivP.StylePriority.UsePadding = False
        Me.lblNazivP.StylePriority.UseTextAlignment = False
        Me.lblNazivP.Text = "lblNazivP"
        Me.lblNazivP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.36123!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(39.58332!, 17.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = " "
        '
        'lblRBRP
        '
        Me.lblRBRP.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblRBRP.CanGrow = False
        Me.lblRBRP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBRP.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 33.36114!)
        Me.lblRBRP.Name = "lblRBRP"
        Me.lblRBRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblRBRP.SizeF = New System.Drawing.SizeF(39.58332!, 16.99998!)
        Me.lblRBRP.StylePriority.UseBorders = False
        Me.lblRBRP.StylePriority.UseFont = False
        Me.lblRBRP.StylePriority.UsePadding = False
        Me.lblRBRP.StylePriority.UseTextAlignment = False
        Me.lblRBRP.Text = "lblRBrP"
        Me.lblRBRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblRBRP.WordWrap = False
        '
        'lblKolicinaP
        '
        Me.lblKolicinaP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKolicinaP.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKolicinaP.CanGrow = False
        Me.lblKolicinaP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicinaP.LocationFloat = New DevExpress.Utils.PointFloat(514.3542!, 33.36131!)
        Me.lblKolicinaP.Name = "lblKolicinaP"
        Me.lblKolicinaP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblKolicinaP.SizeF = New System.Drawing.SizeF(80.00012!, 33.99992!)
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
        Me.lblMPCP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPCP.LocationFloat = New DevExpress.Utils.PointFloat(654.9999!, 33.3612!)
        Me.lblMPCP.Name = "lblMPCP"
        Me.lblMPCP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPCP.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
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
        Me.lblPorezP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorezP.LocationFloat = New DevExpress.Utils.PointFloat(594.3542!, 33.36119!)
        Me.lblPorezP.Name = "lblPorezP"
        Me.lblPorezP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorezP.SizeF = New System.Drawing.SizeF(60.64594!, 34.00002!)
        Me.lblPorezP.StylePriority.UseBorders = False
        Me.lblPorezP.StylePriority.UseFont = False
        Me.lblPorezP.StylePriority.UsePadding = False
        Me.lblPorezP.StylePriority.UseTextAlignment = False
        Me.lblPorezP.Text = "lblPorezP"
        Me.lblPorezP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.fldPorezVSuma, Me.fldNVSuma, Me.fldMPVSuma})
        Me.GroupFooter1.HeightF = 41.00003!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMZ_NAPOMENA")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.00003!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 4, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(594.3544!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'fldPorezVSuma
        '
        Me.fldPorezVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldPorezVSuma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZPOREZV")})
        Me.fldPorezVSuma.LocationFloat = New DevExpress.Utils.PointFloat(594.3542!, 0.0!)
        Me.fldPorezVSuma.Name = "fldPorezVSuma"
        Me.fldPorezVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorezVSuma.SizeF = New System.Drawing.SizeF(60.64575!, 18.0!)
        Me.fldPorezVSuma.StylePriority.UseBorders = False
        Me.fldPorezVSuma.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldPorezVSuma.Summary = XrSummary2
        Me.fldPorezVSuma.Text = "fldPorezVSuma"
        Me.fldPorezVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldNVSuma
        '
        Me.fldNVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldNVSuma.CanGrow = False
        Me.fldNVSuma.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldNVSuma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldNVSuma.Name = "fldNVSuma"
        Me.fldNVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNVSuma.SizeF = New System.Drawing.SizeF(594.3543!, 18.0!)
        Me.fldNVSuma.StylePriority.UseBorders = False
        Me.fldNVSuma.StylePriority.UseFont = False
        Me.fldNVSuma.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        Me.fldNVSuma.Summary = XrSummary3
        Me.fldNVSuma.Text = " "
        Me.fldNVSuma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMPVSuma
        '
        Me.fldMPVSuma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldMPVSuma.CanGrow = False
        Me.fldMPVSuma.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMPV")})
        Me.fldMPVSuma.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldMPVSuma.LocationFloat = New DevExpress.Utils.PointFloat(654.9999!, 0.0!)
        Me.fldMPVSuma.Name = "fldMPVSuma"
        Me.fldMPVSuma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPVSuma.SizeF = New System.Drawing.SizeF(81.99994!, 18.0!)
        Me.fldMPVSuma.StylePriority.UseBorders = False
        Me.fldMPVSuma.StylePriority.UseFont = False
        Me.fldMPVSuma.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldMPVSuma.Summary = XrSummary4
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
        'XrLabel7
        '
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_UNESENIBARKOD")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(275.8542!, 45.97918!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(238.4999!, 16.0!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'RMPrijenosnicaBarKodReport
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
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaSkladista As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaSkladiste As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKolicina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPorez As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBRP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKolicinaP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMPCP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblKreirao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPredao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrimio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldMPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldMPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKolicina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldMPVSuma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNVSuma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBarKod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBarkodP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents fldPorezV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPorez As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPorezP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPorezVSuma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
End Class
