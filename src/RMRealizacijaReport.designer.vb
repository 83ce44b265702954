Partial Class RMRealizacijaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldMarzaPos = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednost = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMarzaPos1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FldMarzaG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldGrupa1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMarzaPos2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMarzaPos3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMarzaPos4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblMarzaPosT = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNVT = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaT = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblMarzaPos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopust = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVrijednost = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMarzaPos5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldMarzaPos, Me.XrLabel9, Me.XrLabel8, Me.fldMarza, Me.fldVrijednost, Me.fldKolicina, Me.fldNaziv, Me.XrLabel5})
        Me.Detail.HeightF = 14.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldMarzaPos
        '
        Me.fldMarzaPos.CanGrow = False
        Me.fldMarzaPos.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZAPOS", "{0:n0}")})
        Me.fldMarzaPos.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMarzaPos.LocationFloat = New DevExpress.Utils.PointFloat(710.0208!, 0.0!)
        Me.fldMarzaPos.Name = "fldMarzaPos"
        Me.fldMarzaPos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaPos.SizeF = New System.Drawing.SizeF(36.0!, 14.0!)
        Me.fldMarzaPos.StylePriority.UseFont = False
        Me.fldMarzaPos.StylePriority.UseTextAlignment = False
        Me.fldMarzaPos.Text = "fldMarzaPos"
        Me.fldMarzaPos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.PDV", "{0:n2}")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(550.021!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(80.0!, 14.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.POPUST", "{0:n2}")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(470.021!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(79.99997!, 14.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMarza
        '
        Me.fldMarza.CanGrow = False
        Me.fldMarza.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZA", "{0:n2}")})
        Me.fldMarza.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMarza.LocationFloat = New DevExpress.Utils.PointFloat(630.021!, 0.0!)
        Me.fldMarza.Name = "fldMarza"
        Me.fldMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarza.SizeF = New System.Drawing.SizeF(79.99994!, 14.0!)
        Me.fldMarza.StylePriority.UseFont = False
        Me.fldMarza.StylePriority.UseTextAlignment = False
        Me.fldMarza.Text = "fldMarza"
        Me.fldMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldVrijednost
        '
        Me.fldVrijednost.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST", "{0:n2}")})
        Me.fldVrijednost.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVrijednost.LocationFloat = New DevExpress.Utils.PointFloat(370.021!, 0.0!)
        Me.fldVrijednost.Name = "fldVrijednost"
        Me.fldVrijednost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednost.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.fldVrijednost.StylePriority.UseFont = False
        Me.fldVrijednost.StylePriority.UseTextAlignment = False
        Me.fldVrijednost.Text = "fldVrijednost"
        Me.fldVrijednost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicina
        '
        Me.fldKolicina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA", "{0:n2}")})
        Me.fldKolicina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKolicina.LocationFloat = New DevExpress.Utils.PointFloat(275.2294!, 0.0!)
        Me.fldKolicina.Name = "fldKolicina"
        Me.fldKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicina.SizeF = New System.Drawing.SizeF(94.79163!, 14.0!)
        Me.fldKolicina.StylePriority.UseFont = False
        Me.fldKolicina.StylePriority.UseTextAlignment = False
        Me.fldKolicina.Text = "fldKolicina"
        Me.fldKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNaziv
        '
        Me.fldNaziv.CanGrow = False
        Me.fldNaziv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.NAZIV")})
        Me.fldNaziv.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNaziv.LocationFloat = New DevExpress.Utils.PointFloat(85.41666!, 0.0!)
        Me.fldNaziv.Name = "fldNaziv"
        Me.fldNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNaziv.SizeF = New System.Drawing.SizeF(189.8127!, 14.0!)
        Me.fldNaziv.StylePriority.UseFont = False
        Me.fldNaziv.Text = "fldNaziv"
        Me.fldNaziv.WordWrap = False
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.SIFRA")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(85.41666!, 14.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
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
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMarzaPos1, Me.XrLabel19, Me.fldKolicinaG1, Me.fldPopustG1, Me.FldMarzaG1, Me.fldVrijednostG1, Me.fldGrupa1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA1", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 18.0!
        Me.GroupHeader1.Level = 4
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblMarzaPos1
        '
        Me.lblMarzaPos1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblMarzaPos1.CanGrow = False
        Me.lblMarzaPos1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.nv")})
        Me.lblMarzaPos1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblMarzaPos1.LocationFloat = New DevExpress.Utils.PointFloat(710.0209!, 0.0!)
        Me.lblMarzaPos1.Name = "lblMarzaPos1"
        Me.lblMarzaPos1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaPos1.SizeF = New System.Drawing.SizeF(36.97906!, 18.0!)
        Me.lblMarzaPos1.StylePriority.UseBackColor = False
        Me.lblMarzaPos1.StylePriority.UseFont = False
        Me.lblMarzaPos1.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary1.IgnoreNullValues = True
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblMarzaPos1.Summary = XrSummary1
        Me.lblMarzaPos1.Text = "lblMarzaPos1"
        Me.lblMarzaPos1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.PDV")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(550.0209!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(79.99991!, 18.0!)
        Me.XrLabel19.StylePriority.UseBackColor = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.IgnoreNullValues = True
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel19.Summary = XrSummary11
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG1
        '
        Me.fldKolicinaG1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldKolicinaG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA")})
        Me.fldKolicinaG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKolicinaG1.LocationFloat = New DevExpress.Utils.PointFloat(275.2295!, 0.0!)
        Me.fldKolicinaG1.Name = "fldKolicinaG1"
        Me.fldKolicinaG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG1.SizeF = New System.Drawing.SizeF(94.79163!, 18.0!)
        Me.fldKolicinaG1.StylePriority.UseBackColor = False
        Me.fldKolicinaG1.StylePriority.UseFont = False
        Me.fldKolicinaG1.StylePriority.UseTextAlignment = False
        XrSummary18.FormatString = "{0:n2}"
        XrSummary18.IgnoreNullValues = True
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG1.Summary = XrSummary18
        Me.fldKolicinaG1.Text = "fldKolicinaG3"
        Me.fldKolicinaG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG1
        '
        Me.fldPopustG1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldPopustG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.POPUST")})
        Me.fldPopustG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPopustG1.LocationFloat = New DevExpress.Utils.PointFloat(470.021!, 0.0!)
        Me.fldPopustG1.Name = "fldPopustG1"
        Me.fldPopustG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG1.SizeF = New System.Drawing.SizeF(79.99991!, 18.0!)
        Me.fldPopustG1.StylePriority.UseBackColor = False
        Me.fldPopustG1.StylePriority.UseFont = False
        Me.fldPopustG1.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.IgnoreNullValues = True
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG1.Summary = XrSummary12
        Me.fldPopustG1.Text = "fldPopustG1"
        Me.fldPopustG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'FldMarzaG1
        '
        Me.FldMarzaG1.BackColor = System.Drawing.Color.Gainsboro
        Me.FldMarzaG1.CanGrow = False
        Me.FldMarzaG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZA")})
        Me.FldMarzaG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FldMarzaG1.LocationFloat = New DevExpress.Utils.PointFloat(630.0211!, 0.0!)
        Me.FldMarzaG1.Name = "FldMarzaG1"
        Me.FldMarzaG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.FldMarzaG1.SizeF = New System.Drawing.SizeF(79.99976!, 18.0!)
        Me.FldMarzaG1.StylePriority.UseBackColor = False
        Me.FldMarzaG1.StylePriority.UseFont = False
        Me.FldMarzaG1.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.FldMarzaG1.Summary = XrSummary2
        Me.FldMarzaG1.Text = "FldMarzaG1"
        Me.FldMarzaG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG1
        '
        Me.fldVrijednostG1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldVrijednostG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVrijednostG1.LocationFloat = New DevExpress.Utils.PointFloat(370.0209!, 0.0!)
        Me.fldVrijednostG1.Name = "fldVrijednostG1"
        Me.fldVrijednostG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG1.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.fldVrijednostG1.StylePriority.UseBackColor = False
        Me.fldVrijednostG1.StylePriority.UseFont = False
        Me.fldVrijednostG1.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG1.Summary = XrSummary3
        Me.fldVrijednostG1.Text = "fldVrijednostG1"
        Me.fldVrijednostG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldGrupa1
        '
        Me.fldGrupa1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldGrupa1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA1")})
        Me.fldGrupa1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldGrupa1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldGrupa1.Name = "fldGrupa1"
        Me.fldGrupa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldGrupa1.SizeF = New System.Drawing.SizeF(275.2294!, 18.0!)
        Me.fldGrupa1.StylePriority.UseBackColor = False
        Me.fldGrupa1.StylePriority.UseFont = False
        Me.fldGrupa1.StylePriority.UseTextAlignment = False
        Me.fldGrupa1.Text = "fldGrupa1"
        Me.fldGrupa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMarzaPos2, Me.XrLabel18, Me.fldKolicinaG2, Me.fldPopustG2, Me.fldMarzaG2, Me.fldVrijednostG2, Me.XrLabel2})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA2", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 16.0!
        Me.GroupHeader2.Level = 3
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'lblMarzaPos2
        '
        Me.lblMarzaPos2.BackColor = System.Drawing.Color.Transparent
        Me.lblMarzaPos2.CanGrow = False
        Me.lblMarzaPos2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.nv")})
        Me.lblMarzaPos2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblMarzaPos2.LocationFloat = New DevExpress.Utils.PointFloat(710.0209!, 0.0!)
        Me.lblMarzaPos2.Name = "lblMarzaPos2"
        Me.lblMarzaPos2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaPos2.SizeF = New System.Drawing.SizeF(36.979!, 16.0!)
        Me.lblMarzaPos2.StylePriority.UseBackColor = False
        Me.lblMarzaPos2.StylePriority.UseFont = False
        Me.lblMarzaPos2.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblMarzaPos2.Summary = XrSummary4
        Me.lblMarzaPos2.Text = "lblMarzaPos2"
        Me.lblMarzaPos2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.PDV")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(550.0208!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(79.99997!, 16.0!)
        Me.XrLabel18.StylePriority.UseBackColor = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.IgnoreNullValues = True
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel18.Summary = XrSummary5
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG2
        '
        Me.fldKolicinaG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA")})
        Me.fldKolicinaG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldKolicinaG2.LocationFloat = New DevExpress.Utils.PointFloat(275.2294!, 0.0!)
        Me.fldKolicinaG2.Name = "fldKolicinaG2"
        Me.fldKolicinaG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG2.SizeF = New System.Drawing.SizeF(94.79163!, 16.0!)
        Me.fldKolicinaG2.StylePriority.UseFont = False
        Me.fldKolicinaG2.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.IgnoreNullValues = True
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG2.Summary = XrSummary13
        Me.fldKolicinaG2.Text = "fldKolicinaG3"
        Me.fldKolicinaG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG2
        '
        Me.fldPopustG2.BackColor = System.Drawing.Color.Transparent
        Me.fldPopustG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.POPUST")})
        Me.fldPopustG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldPopustG2.LocationFloat = New DevExpress.Utils.PointFloat(470.021!, 0.0!)
        Me.fldPopustG2.Name = "fldPopustG2"
        Me.fldPopustG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG2.SizeF = New System.Drawing.SizeF(79.99997!, 16.0!)
        Me.fldPopustG2.StylePriority.UseBackColor = False
        Me.fldPopustG2.StylePriority.UseFont = False
        Me.fldPopustG2.StylePriority.UseTextAlignment = False
        XrSummary14.FormatString = "{0:n2}"
        XrSummary14.IgnoreNullValues = True
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG2.Summary = XrSummary14
        Me.fldPopustG2.Text = "fldPopustG2"
        Me.fldPopustG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG2
        '
        Me.fldMarzaG2.BackColor = System.Drawing.Color.Transparent
        Me.fldMarzaG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZA")})
        Me.fldMarzaG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldMarzaG2.LocationFloat = New DevExpress.Utils.PointFloat(630.0211!, 0.0!)
        Me.fldMarzaG2.Name = "fldMarzaG2"
        Me.fldMarzaG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG2.SizeF = New System.Drawing.SizeF(79.99988!, 16.0!)
        Me.fldMarzaG2.StylePriority.UseBackColor = False
        Me.fldMarzaG2.StylePriority.UseFont = False
        Me.fldMarzaG2.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.IgnoreNullValues = True
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG2.Summary = XrSummary15
        Me.fldMarzaG2.Text = "XrLabel13"
        Me.fldMarzaG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG2
        '
        Me.fldVrijednostG2.BackColor = System.Drawing.Color.Transparent
        Me.fldVrijednostG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldVrijednostG2.LocationFloat = New DevExpress.Utils.PointFloat(370.021!, 0.0!)
        Me.fldVrijednostG2.Name = "fldVrijednostG2"
        Me.fldVrijednostG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG2.SizeF = New System.Drawing.SizeF(99.99997!, 16.0!)
        Me.fldVrijednostG2.StylePriority.UseBackColor = False
        Me.fldVrijednostG2.StylePriority.UseFont = False
        Me.fldVrijednostG2.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.IgnoreNullValues = True
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG2.Summary = XrSummary16
        Me.fldVrijednostG2.Text = "fldVrijednostG2"
        Me.fldVrijednostG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA2")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(275.2294!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMarzaPos3, Me.XrLabel17, Me.fldPopustG3, Me.fldKolicinaG3, Me.fldMarzaG3, Me.fldVrijednostG3, Me.XrLabel3})
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA3", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.HeightF = 16.0!
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'lblMarzaPos3
        '
        Me.lblMarzaPos3.CanGrow = False
        Me.lblMarzaPos3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.nv")})
        Me.lblMarzaPos3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.lblMarzaPos3.LocationFloat = New DevExpress.Utils.PointFloat(710.021!, 0.0!)
        Me.lblMarzaPos3.Name = "lblMarzaPos3"
        Me.lblMarzaPos3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaPos3.SizeF = New System.Drawing.SizeF(36.979!, 16.0!)
        Me.lblMarzaPos3.StylePriority.UseFont = False
        Me.lblMarzaPos3.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary6.IgnoreNullValues = True
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblMarzaPos3.Summary = XrSummary6
        Me.lblMarzaPos3.Text = "lblMarzaPos3"
        Me.lblMarzaPos3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel17
        '
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.PDV")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(550.0212!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(79.99994!, 16.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.IgnoreNullValues = True
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel17.Summary = XrSummary7
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG3
        '
        Me.fldPopustG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.POPUST")})
        Me.fldPopustG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldPopustG3.LocationFloat = New DevExpress.Utils.PointFloat(470.0211!, 0.0!)
        Me.fldPopustG3.Name = "fldPopustG3"
        Me.fldPopustG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG3.SizeF = New System.Drawing.SizeF(79.99994!, 16.0!)
        Me.fldPopustG3.StylePriority.UseFont = False
        Me.fldPopustG3.StylePriority.UseTextAlignment = False
        XrSummary17.FormatString = "{0:n2}"
        XrSummary17.IgnoreNullValues = True
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG3.Summary = XrSummary17
        Me.fldPopustG3.Text = "fldPopustG3"
        Me.fldPopustG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG3
        '
        Me.fldKolicinaG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA")})
        Me.fldKolicinaG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldKolicinaG3.LocationFloat = New DevExpress.Utils.PointFloat(275.2294!, 0.0!)
        Me.fldKolicinaG3.Name = "fldKolicinaG3"
        Me.fldKolicinaG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG3.SizeF = New System.Drawing.SizeF(94.79163!, 16.0!)
        Me.fldKolicinaG3.StylePriority.UseFont = False
        Me.fldKolicinaG3.StylePriority.UseTextAlignment = False
        XrSummary19.FormatString = "{0:n2}"
        XrSummary19.IgnoreNullValues = True
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG3.Summary = XrSummary19
        Me.fldKolicinaG3.Text = "fldKolicinaG3"
        Me.fldKolicinaG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG3
        '
        Me.fldMarzaG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZA")})
        Me.fldMarzaG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldMarzaG3.LocationFloat = New DevExpress.Utils.PointFloat(630.0211!, 0.0!)
        Me.fldMarzaG3.Name = "fldMarzaG3"
        Me.fldMarzaG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG3.SizeF = New System.Drawing.SizeF(79.99988!, 16.0!)
        Me.fldMarzaG3.StylePriority.UseFont = False
        Me.fldMarzaG3.StylePriority.UseTextAlignment = False
        XrSummary20.FormatString = "{0:n2}"
        XrSummary20.IgnoreNullValues = True
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG3.Summary = XrSummary20
        Me.fldMarzaG3.Text = "XrLabel18"
        Me.fldMarzaG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG3
        '
        Me.fldVrijednostG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldVrijednostG3.LocationFloat = New DevExpress.Utils.PointFloat(370.021!, 0.0!)
        Me.fldVrijednostG3.Name = "fldVrijednostG3"
        Me.fldVrijednostG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG3.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldVrijednostG3.StylePriority.UseFont = False
        Me.fldVrijednostG3.StylePriority.UseTextAlignment = False
        XrSummary21.FormatString = "{0:n2}"
        XrSummary21.IgnoreNullValues = True
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG3.Summary = XrSummary21
        Me.fldVrijednostG3.Text = "XrLabel17"
        Me.fldVrijednostG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA3")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(21.35417!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(253.8752!, 16.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMarzaPos4, Me.XrLabel16, Me.fldPopustG4, Me.fldMarzaG4, Me.fldVrijednostG4, Me.fldKolicinaG4, Me.XrLabel4})
        Me.GroupHeader4.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA4", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader4.HeightF = 15.0!
        Me.GroupHeader4.Level = 1
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'lblMarzaPos4
        '
        Me.lblMarzaPos4.CanGrow = False
        Me.lblMarzaPos4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.nv")})
        Me.lblMarzaPos4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.lblMarzaPos4.LocationFloat = New DevExpress.Utils.PointFloat(710.021!, 0.0!)
        Me.lblMarzaPos4.Name = "lblMarzaPos4"
        Me.lblMarzaPos4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaPos4.SizeF = New System.Drawing.SizeF(36.979!, 15.0!)
        Me.lblMarzaPos4.StylePriority.UseFont = False
        Me.lblMarzaPos4.StylePriority.UseTextAlignment = False
        XrSummary22.FormatString = "{0:n2}"
        XrSummary22.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary22.IgnoreNullValues = True
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblMarzaPos4.Summary = XrSummary22
        Me.lblMarzaPos4.Text = "lblMarzaPos4"
        Me.lblMarzaPos4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.PDV")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(550.0209!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(79.99988!, 15.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary23.FormatString = "{0:n2}"
        XrSummary23.IgnoreNullValues = True
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel16.Summary = XrSummary23
        Me.XrLabel16.Text = "XrLabel15"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG4
        '
        Me.fldPopustG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.POPUST")})
        Me.fldPopustG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldPopustG4.LocationFloat = New DevExpress.Utils.PointFloat(470.021!, 0.0!)
        Me.fldPopustG4.Name = "fldPopustG4"
        Me.fldPopustG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG4.SizeF = New System.Drawing.SizeF(79.99997!, 15.0!)
        Me.fldPopustG4.StylePriority.UseFont = False
        Me.fldPopustG4.StylePriority.UseTextAlignment = False
        XrSummary24.FormatString = "{0:n2}"
        XrSummary24.IgnoreNullValues = True
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG4.Summary = XrSummary24
        Me.fldPopustG4.Text = "fldPopustG4"
        Me.fldPopustG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG4
        '
        Me.fldMarzaG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZA")})
        Me.fldMarzaG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldMarzaG4.LocationFloat = New DevExpress.Utils.PointFloat(630.0211!, 0.0!)
        Me.fldMarzaG4.Name = "fldMarzaG4"
        Me.fldMarzaG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG4.SizeF = New System.Drawing.SizeF(79.99988!, 15.0!)
        Me.fldMarzaG4.StylePriority.UseFont = False
        Me.fldMarzaG4.StylePriority.UseTextAlignment = False
        XrSummary31.FormatString = "{0:n2}"
        XrSummary31.IgnoreNullValues = True
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG4.Summary = XrSummary31
        Me.fldMarzaG4.Text = "fldMarzaG4"
        Me.fldMarzaG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG4
        '
        Me.fldVrijednostG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldVrijednostG4.LocationFloat = New DevExpress.Utils.PointFloat(370.021!, 0.0!)
        Me.fldVrijednostG4.Name = "fldVrijednostG4"
        Me.fldVrijednostG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG4.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.fldVrijednostG4.StylePriority.UseFont = False
        Me.fldVrijednostG4.StylePriority.UseTextAlignment = False
        XrSummary26.FormatString = "{0:n2}"
        XrSummary26.IgnoreNullValues = True
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG4.Summary = XrSummary26
        Me.fldVrijednostG4.Text = "fldVrijednostG4"
        Me.fldVrijednostG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG4
        '
        Me.fldKolicinaG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA")})
        Me.fldKolicinaG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldKolicinaG4.LocationFloat = New DevExpress.Utils.PointFloat(275.2295!, 0.0!)
        Me.fldKolicinaG4.Name = "fldKolicinaG4"
        Me.fldKolicinaG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG4.SizeF = New System.Drawing.SizeF(94.79153!, 15.0!)
        Me.fldKolicinaG4.StylePriority.UseFont = False
        Me.fldKolicinaG4.StylePriority.UseTextAlignment = False
        XrSummary27.FormatString = "{0:n2}"
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG4.Summary = XrSummary27
        Me.fldKolicinaG4.Text = "fldKolicinaG4"
        Me.fldKolicinaG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA4")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(39.4097!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(235.8197!, 15.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblValuta, Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 93.75!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblValuta
        '
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(685.9796!, 67.50851!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(59.02026!, 22.4915!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "lblValuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSubTitle
        '
        Me.txtSubTitle.CanGrow = False
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 67.50851!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(685.9796!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtSubTitle.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.5!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(744.9998!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(742.9996!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.6247!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(147.8752!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(448.4999!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(298.5001!, 17.29157!)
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
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMarzaPosT, Me.fldNVT, Me.XrLabel13, Me.fldMarzaT, Me.XrLabel11, Me.XrLabel10, Me.lblTotal, Me.XrLabel6})
        Me.ReportFooter.HeightF = 20.00001!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblMarzaPosT
        '
        Me.lblMarzaPosT.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblMarzaPosT.CanGrow = False
        Me.lblMarzaPosT.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblMarzaPosT.LocationFloat = New DevExpress.Utils.PointFloat(710.0209!, 0.0!)
        Me.lblMarzaPosT.Name = "lblMarzaPosT"
        Me.lblMarzaPosT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaPosT.SizeF = New System.Drawing.SizeF(36.97913!, 20.0!)
        Me.lblMarzaPosT.StylePriority.UseBorders = False
        Me.lblMarzaPosT.StylePriority.UseFont = False
        Me.lblMarzaPosT.StylePriority.UseTextAlignment = False
        Me.lblMarzaPosT.Text = "lblMarzaPosT"
        Me.lblMarzaPosT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldNVT
        '
        Me.fldNVT.CanGrow = False
        Me.fldNVT.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.nv")})
        Me.fldNVT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldNVT.LocationFloat = New DevExpress.Utils.PointFloat(225.2294!, 0.0!)
        Me.fldNVT.Name = "fldNVT"
        Me.fldNVT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNVT.SizeF = New System.Drawing.SizeF(50.00011!, 20.0!)
        Me.fldNVT.StylePriority.UseFont = False
        Me.fldNVT.StylePriority.UseTextAlignment = False
        XrSummary28.FormatString = "{0:n2}"
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldNVT.Summary = XrSummary28
        Me.fldNVT.Text = "fldNVT"
        Me.fldNVT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.fldNVT.Visible = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.PDV")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(550.0209!, 0.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(80.00018!, 20.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        XrSummary29.FormatString = "{0:n2}"
        XrSummary29.IgnoreNullValues = True
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel13.Summary = XrSummary29
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaT
        '
        Me.fldMarzaT.BackColor = System.Drawing.Color.Transparent
        Me.fldMarzaT.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldMarzaT.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZA")})
        Me.fldMarzaT.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldMarzaT.LocationFloat = New DevExpress.Utils.PointFloat(630.0211!, 0.0!)
        Me.fldMarzaT.Name = "fldMarzaT"
        Me.fldMarzaT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaT.SizeF = New System.Drawing.SizeF(79.99969!, 20.0!)
        Me.fldMarzaT.StylePriority.UseBackColor = False
        Me.fldMarzaT.StylePriority.UseBorders = False
        Me.fldMarzaT.StylePriority.UseFont = False
        Me.fldMarzaT.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.IgnoreNullValues = True
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldMarzaT.Summary = XrSummary8
        Me.fldMarzaT.Text = "fldMarzaT"
        Me.fldMarzaT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.POPUST")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(470.0209!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(79.99994!, 20.0!)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.IgnoreNullValues = True
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel11.Summary = XrSummary9
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(275.2294!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(94.79163!, 20.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.IgnoreNullValues = True
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel10.Summary = XrSummary10
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTotal
        '
        Me.lblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(275.2295!, 20.0!)
        Me.lblTotal.StylePriority.UseBorders = False
        Me.lblTotal.StylePriority.UseFont = False
        Me.lblTotal.StylePriority.UseTextAlignment = False
        Me.lblTotal.Text = "lblTotal"
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(370.0211!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary25.FormatString = "{0:n2}"
        XrSummary25.IgnoreNullValues = True
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel6.Summary = XrSummary25
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMarzaPos, Me.lblPDV, Me.lblPopust, Me.lblMarza, Me.lblVrijednost, Me.lblKolicina, Me.lblNaziv, Me.lblSifra})
        Me.PageHeader.HeightF = 49.04167!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblMarzaPos
        '
        Me.lblMarzaPos.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMarzaPos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarzaPos.LocationFloat = New DevExpress.Utils.PointFloat(710.0209!, 0.0!)
        Me.lblMarzaPos.Name = "lblMarzaPos"
        Me.lblMarzaPos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaPos.SizeF = New System.Drawing.SizeF(36.97906!, 49.04167!)
        Me.lblMarzaPos.StylePriority.UseBorders = False
        Me.lblMarzaPos.StylePriority.UseFont = False
        Me.lblMarzaPos.StylePriority.UseTextAlignment = False
        Me.lblMarzaPos.Text = "lblMarzaPos"
        Me.lblMarzaPos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPDV
        '
        Me.lblPDV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPDV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDV.LocationFloat = New DevExpress.Utils.PointFloat(550.021!, 0.0!)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDV.SizeF = New System.Drawing.SizeF(80.0!, 49.04167!)
        Me.lblPDV.StylePriority.UseBorders = False
        Me.lblPDV.StylePriority.UseFont = False
        Me.lblPDV.StylePriority.UseTextAlignment = False
        Me.lblPDV.Text = "lblPDV"
        Me.lblPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPopust
        '
        Me.lblPopust.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPopust.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPopust.LocationFloat = New DevExpress.Utils.PointFloat(470.021!, 0.0!)
        Me.lblPopust.Name = "lblPopust"
        Me.lblPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopust.SizeF = New System.Drawing.SizeF(80.0!, 49.04167!)
        Me.lblPopust.StylePriority.UseBorders = False
        Me.lblPopust.StylePriority.UseFont = False
        Me.lblPopust.StylePriority.UseTextAlignment = False
        Me.lblPopust.Text = "lblPopust"
        Me.lblPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblMarza
        '
        Me.lblMarza.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMarza.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarza.LocationFloat = New DevExpress.Utils.PointFloat(630.021!, 0.0!)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarza.SizeF = New System.Drawing.SizeF(80.0!, 49.04167!)
        Me.lblMarza.StylePriority.UseBorders = False
        Me.lblMarza.StylePriority.UseFont = False
        Me.lblMarza.StylePriority.UseTextAlignment = False
        Me.lblMarza.Text = "lblMarza"
        Me.lblMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblVrijednost
        '
        Me.lblVrijednost.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVrijednost.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVrijednost.LocationFloat = New DevExpress.Utils.PointFloat(370.021!, 0.0!)
        Me.lblVrijednost.Name = "lblVrijednost"
        Me.lblVrijednost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrijednost.SizeF = New System.Drawing.SizeF(99.99997!, 49.04167!)
        Me.lblVrijednost.StylePriority.UseBorders = False
        Me.lblVrijednost.StylePriority.UseFont = False
        Me.lblVrijednost.StylePriority.UseTextAlignment = False
        Me.lblVrijednost.Text = "lblVrijednost"
        Me.lblVrijednost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKolicina
        '
        Me.lblKolicina.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(275.2294!, 0.0!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(94.79163!, 49.04167!)
        Me.lblKolicina.StylePriority.UseBorders = False
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "lblKolicina"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(85.41666!, 0.0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(189.8127!, 49.04167!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(85.41666!, 49.04167!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMarzaPos5, Me.XrLabel15, Me.fldMarzaG5, Me.fldPopustG5, Me.fldVrijednostG5, Me.fldKolicinaG5, Me.XrLabel1})
        Me.GroupHeader5.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA5", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader5.HeightF = 15.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'lblMarzaPos5
        '
        Me.lblMarzaPos5.CanGrow = False
        Me.lblMarzaPos5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.nv")})
        Me.lblMarzaPos5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.lblMarzaPos5.LocationFloat = New DevExpress.Utils.PointFloat(710.0209!, 0.0!)
        Me.lblMarzaPos5.Name = "lblMarzaPos5"
        Me.lblMarzaPos5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMarzaPos5.SizeF = New System.Drawing.SizeF(36.0!, 15.0!)
        Me.lblMarzaPos5.StylePriority.UseFont = False
        Me.lblMarzaPos5.StylePriority.UseTextAlignment = False
        XrSummary30.FormatString = "{0:n2}"
        XrSummary30.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblMarzaPos5.Summary = XrSummary30
        Me.lblMarzaPos5.Text = "lblMarzaPos5"
        Me.lblMarzaPos5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.PDV")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(550.0209!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(79.99988!, 15.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        XrSummary32.FormatString = "{0:n2}"
        XrSummary32.IgnoreNullValues = True
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel15.Summary = XrSummary32
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG5
        '
        Me.fldMarzaG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MARZA")})
        Me.fldMarzaG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldMarzaG5.LocationFloat = New DevExpress.Utils.PointFloat(630.021!, 0.0!)
        Me.fldMarzaG5.Name = "fldMarzaG5"
        Me.fldMarzaG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG5.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.fldMarzaG5.StylePriority.UseFont = False
        Me.fldMarzaG5.StylePriority.UseTextAlignment = False
        XrSummary33.FormatString = "{0:n2}"
        XrSummary33.IgnoreNullValues = True
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG5.Summary = XrSummary33
        Me.fldMarzaG5.Text = "fldMarzaG5"
        Me.fldMarzaG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG5
        '
        Me.fldPopustG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.POPUST")})
        Me.fldPopustG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldPopustG5.LocationFloat = New DevExpress.Utils.PointFloat(470.0211!, 0.0!)
        Me.fldPopustG5.Name = "fldPopustG5"
        Me.fldPopustG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG5.SizeF = New System.Drawing.SizeF(79.99988!, 15.0!)
        Me.fldPopustG5.StylePriority.UseFont = False
        Me.fldPopustG5.StylePriority.UseTextAlignment = False
        XrSummary34.FormatString = "{0:n2}"
        XrSummary34.IgnoreNullValues = True
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG5.Summary = XrSummary34
        Me.fldPopustG5.Text = "fldPopustG5"
        Me.fldPopustG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG5
        '
        Me.fldVrijednostG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldVrijednostG5.LocationFloat = New DevExpress.Utils.PointFloat(370.021!, 0.0!)
        Me.fldVrijednostG5.Name = "fldVrijednostG5"
        Me.fldVrijednostG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG5.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.fldVrijednostG5.StylePriority.UseFont = False
        Me.fldVrijednostG5.StylePriority.UseTextAlignment = False
        XrSummary35.FormatString = "{0:n2}"
        XrSummary35.IgnoreNullValues = True
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG5.Summary = XrSummary35
        Me.fldVrijednostG5.Text = "fldVrijednostG5"
        Me.fldVrijednostG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG5
        '
        Me.fldKolicinaG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA")})
        Me.fldKolicinaG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldKolicinaG5.LocationFloat = New DevExpress.Utils.PointFloat(275.2295!, 0.0!)
        Me.fldKolicinaG5.Name = "fldKolicinaG5"
        Me.fldKolicinaG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG5.SizeF = New System.Drawing.SizeF(94.79153!, 15.0!)
        Me.fldKolicinaG5.StylePriority.UseFont = False
        Me.fldKolicinaG5.StylePriority.UseTextAlignment = False
        XrSummary36.FormatString = "{0:n2}"
        XrSummary36.IgnoreNullValues = True
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG5.Summary = XrSummary36
        Me.fldKolicinaG5.Text = "fldKolicinaG5"
        Me.fldKolicinaG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA5")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(39.4097!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(235.8197!, 15.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RMRealizacijaReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupHeader2, Me.GroupHeader3, Me.GroupHeader4, Me.ReportHeader, Me.PageFooter, Me.ReportFooter, Me.PageHeader, Me.GroupHeader5})
        Me.DataMember = "UlaziIzlazi"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
