<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IOSReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblM07 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKupDob = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM06 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtX = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape9 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape8 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtvoreno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZatvoreno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDani = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDPO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRacun = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaOsnovu = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM05 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM04 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM03 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM02 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM01 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPosiljalac = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrimalac = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblDatumPotpisa2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSef2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOsporavamo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaglasniSmo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKorisnik = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM01AA = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblM01A = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMP2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMP1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatumPotpisa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSef = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMolimo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Detail.HeightF = 15.70834!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.OTVORENO", "{0:n2}")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(590.3749!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(116.6248!, 15.70833!)
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.ZATVORENO", "{0:n2}")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(475.3748!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(115.0002!, 15.70833!)
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.IZNOS", "{0:n2}")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(360.0208!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(115.0!, 15.70832!)
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel4.BorderWidth = 2.0!
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.DANI")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(60.02072!, 15.70833!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.DPO", "{0:dd.MM.yyyy}")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(209.9999!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(90.00009!, 15.70833!)
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.DATUM", "{0:dd.MM.yyyy}")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(119.9999!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(89.99999!, 15.70833!)
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.RACUN")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(119.9999!, 15.70833!)
        Me.XrLabel1.Text = "XrLabel1"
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
        'DS_Reports1
        '
        Me.DS_Reports1.DataSetName = "DS_Reports"
        Me.DS_Reports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblM07, Me.lblKupDob, Me.XrLabel22, Me.lblMjestoDatum, Me.lblM06, Me.XrLabel15, Me.XrLabel18, Me.txtX, Me.XrShape9, Me.XrShape8, Me.XrLabel11, Me.XrLabel16, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.lblOtvoreno, Me.lblZatvoreno, Me.lblIznos, Me.lblDani, Me.lblDPO, Me.lblDatum, Me.lblRacun, Me.lblNaOsnovu, Me.txtTitle, Me.lblM05, Me.lblM04, Me.lblM03, Me.lblM02, Me.lblM01, Me.lblPosiljalac, Me.lblPrimalac})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PARTNER", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 481.2499!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblM07
        '
        Me.lblM07.CanGrow = False
        Me.lblM07.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblM07.LocationFloat = New DevExpress.Utils.PointFloat(415.249!, 292.0417!)
        Me.lblM07.Name = "lblM07"
        Me.lblM07.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM07.SizeF = New System.Drawing.SizeF(291.0415!, 19.33333!)
        Me.lblM07.StylePriority.UseFont = False
        Me.lblM07.StylePriority.UseTextAlignment = False
        Me.lblM07.Text = "lblM07"
        Me.lblM07.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblM07.WordWrap = False
        '
        'lblKupDob
        '
        Me.lblKupDob.CanGrow = False
        Me.lblKupDob.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblKupDob.LocationFloat = New DevExpress.Utils.PointFloat(72.9166!, 161.375!)
        Me.lblKupDob.Name = "lblKupDob"
        Me.lblKupDob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKupDob.SizeF = New System.Drawing.SizeF(137.0833!, 11.45837!)
        Me.lblKupDob.StylePriority.UseFont = False
        Me.lblKupDob.StylePriority.UseTextAlignment = False
        Me.lblKupDob.Text = "lblKupDob"
        Me.lblKupDob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.lblKupDob.WordWrap = False
        '
        'XrLabel22
        '
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.TELFAX")})
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 286.4166!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(299.9999!, 39.5834!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "XrLabel22"
        '
        'lblMjestoDatum
        '
        Me.lblMjestoDatum.CanGrow = False
        Me.lblMjestoDatum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        Me.lblMjestoDatum.LocationFloat = New DevExpress.Utils.PointFloat(415.9585!, 315.5832!)
        Me.lblMjestoDatum.Name = "lblMjestoDatum"
        Me.lblMjestoDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjestoDatum.SizeF = New System.Drawing.SizeF(291.0415!, 19.33333!)
        Me.lblMjestoDatum.StylePriority.UseFont = False
        Me.lblMjestoDatum.StylePriority.UseTextAlignment = False
        Me.lblMjestoDatum.Text = "lblMjestoDatum"
        Me.lblMjestoDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblMjestoDatum.WordWrap = False
        '
        'lblM06
        '
        Me.lblM06.CanGrow = False
        Me.lblM06.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblM06.LocationFloat = New DevExpress.Utils.PointFloat(415.9585!, 272.7083!)
        Me.lblM06.Name = "lblM06"
        Me.lblM06.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM06.SizeF = New System.Drawing.SizeF(291.0415!, 19.33333!)
        Me.lblM06.StylePriority.UseFont = False
        Me.lblM06.StylePriority.UseTextAlignment = False
        Me.lblM06.Text = "lblM06"
        Me.lblM06.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblM06.WordWrap = False
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.PARTNER")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(223.0208!, 161.375!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(86.97917!, 14.66666!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.000111262!, 326.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(36.45833!, 23.0!)
        Me.XrLabel18.StylePriority.UseBorderDashStyle = False
        Me.XrLabel18.StylePriority.UseBorders = False
        '
        'txtX
        '
        Me.txtX.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.X")})
        Me.txtX.LocationFloat = New DevExpress.Utils.PointFloat(636.9166!, 334.9166!)
        Me.txtX.Name = "txtX"
        Me.txtX.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtX.SizeF = New System.Drawing.SizeF(69.37494!, 23.0!)
        Me.txtX.Text = "txtX"
        Me.txtX.Visible = False
        '
        'XrShape9
        '
        Me.XrShape9.Angle = 270
        Me.XrShape9.LineWidth = 3
        Me.XrShape9.LocationFloat = New DevExpress.Utils.PointFloat(406.5001!, 153.2917!)
        Me.XrShape9.Name = "XrShape9"
        Me.XrShape9.Shape = ShapeLine1
        Me.XrShape9.SizeF = New System.Drawing.SizeF(273.8333!, 8.083344!)
        '
        'XrShape8
        '
        Me.XrShape8.Angle = 270
        Me.XrShape8.LineWidth = 3
        Me.XrShape8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 153.2917!)
        Me.XrShape8.Name = "XrShape8"
        Me.XrShape8.Shape = ShapeLine2
        Me.XrShape8.SizeF = New System.Drawing.SizeF(310.0!, 8.08334!)
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.NAZIV")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 176.0417!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(299.9999!, 33.04152!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.PDRZAVA")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 267.0833!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(299.9999!, 19.3333!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "XrLabel16"
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 247.7501!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(299.9999!, 19.33334!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "[PZIP] [PGRAD]"
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.PJIB")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 228.4167!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(300.0!, 19.33332!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.PADRESA")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 209.0833!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(300.0!, 19.33333!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'lblOtvoreno
        '
        Me.lblOtvoreno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOtvoreno.BorderWidth = 2.0!
        Me.lblOtvoreno.CanGrow = False
        Me.lblOtvoreno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblOtvoreno.LocationFloat = New DevExpress.Utils.PointFloat(590.3749!, 447.2498!)
        Me.lblOtvoreno.Name = "lblOtvoreno"
        Me.lblOtvoreno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtvoreno.SizeF = New System.Drawing.SizeF(115.9163!, 34.0!)
        Me.lblOtvoreno.StylePriority.UseBorders = False
        Me.lblOtvoreno.StylePriority.UseBorderWidth = False
        Me.lblOtvoreno.StylePriority.UseFont = False
        Me.lblOtvoreno.StylePriority.UseTextAlignment = False
        Me.lblOtvoreno.Text = "lblOtvoreno"
        Me.lblOtvoreno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZatvoreno
        '
        Me.lblZatvoreno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblZatvoreno.BorderWidth = 2.0!
        Me.lblZatvoreno.CanGrow = False
        Me.lblZatvoreno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblZatvoreno.LocationFloat = New DevExpress.Utils.PointFloat(475.3749!, 447.2498!)
        Me.lblZatvoreno.Name = "lblZatvoreno"
        Me.lblZatvoreno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZatvoreno.SizeF = New System.Drawing.SizeF(115.0!, 34.0!)
        Me.lblZatvoreno.StylePriority.UseBorders = False
        Me.lblZatvoreno.StylePriority.UseBorderWidth = False
        Me.lblZatvoreno.StylePriority.UseFont = False
        Me.lblZatvoreno.StylePriority.UseTextAlignment = False
        Me.lblZatvoreno.Text = "lblZatvoreno"
        Me.lblZatvoreno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblIznos
        '
        Me.lblIznos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIznos.BorderWidth = 2.0!
        Me.lblIznos.CanGrow = False
        Me.lblIznos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblIznos.LocationFloat = New DevExpress.Utils.PointFloat(360.0208!, 447.2498!)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIznos.SizeF = New System.Drawing.SizeF(115.0!, 34.0!)
        Me.lblIznos.StylePriority.UseBorders = False
        Me.lblIznos.StylePriority.UseBorderWidth = False
        Me.lblIznos.StylePriority.UseFont = False
        Me.lblIznos.StylePriority.UseTextAlignment = False
        Me.lblIznos.Text = "lblIznos"
        Me.lblIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDani
        '
        Me.lblDani.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDani.BorderWidth = 2.0!
        Me.lblDani.CanGrow = False
        Me.lblDani.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDani.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 447.2498!)
        Me.lblDani.Name = "lblDani"
        Me.lblDani.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDani.SizeF = New System.Drawing.SizeF(60.02075!, 34.0!)
        Me.lblDani.StylePriority.UseBorders = False
        Me.lblDani.StylePriority.UseBorderWidth = False
        Me.lblDani.StylePriority.UseFont = False
        Me.lblDani.StylePriority.UseTextAlignment = False
        Me.lblDani.Text = "lblDani"
        Me.lblDani.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblDani.WordWrap = False
        '
        'lblDPO
        '
        Me.lblDPO.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDPO.BorderWidth = 2.0!
        Me.lblDPO.CanGrow = False
        Me.lblDPO.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDPO.LocationFloat = New DevExpress.Utils.PointFloat(209.9999!, 447.2498!)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDPO.SizeF = New System.Drawing.SizeF(90.0!, 34.0!)
        Me.lblDPO.StylePriority.UseBorders = False
        Me.lblDPO.StylePriority.UseBorderWidth = False
        Me.lblDPO.StylePriority.UseFont = False
        Me.lblDPO.StylePriority.UseTextAlignment = False
        Me.lblDPO.Text = "lblDPO"
        Me.lblDPO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblDPO.WordWrap = False
        '
        'lblDatum
        '
        Me.lblDatum.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatum.BorderWidth = 2.0!
        Me.lblDatum.CanGrow = False
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(119.9999!, 447.2499!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(90.0!, 34.0!)
        Me.lblDatum.StylePriority.UseBorders = False
        Me.lblDatum.StylePriority.UseBorderWidth = False
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblDatum.WordWrap = False
        '
        'lblRacun
        '
        Me.lblRacun.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRacun.BorderWidth = 2.0!
        Me.lblRacun.CanGrow = False
        Me.lblRacun.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblRacun.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 447.2499!)
        Me.lblRacun.Name = "lblRacun"
        Me.lblRacun.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRacun.SizeF = New System.Drawing.SizeF(119.9999!, 34.0!)
        Me.lblRacun.StylePriority.UseBorders = False
        Me.lblRacun.StylePriority.UseBorderWidth = False
        Me.lblRacun.StylePriority.UseFont = False
        Me.lblRacun.StylePriority.UseTextAlignment = False
        Me.lblRacun.Text = "lblRacun"
        Me.lblRacun.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblRacun.WordWrap = False
        '
        'lblNaOsnovu
        '
        Me.lblNaOsnovu.CanGrow = False
        Me.lblNaOsnovu.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaOsnovu.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 402.1249!)
        Me.lblNaOsnovu.Multiline = True
        Me.lblNaOsnovu.Name = "lblNaOsnovu"
        Me.lblNaOsnovu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaOsnovu.SizeF = New System.Drawing.SizeF(680.3333!, 37.04164!)
        Me.lblNaOsnovu.StylePriority.UseFont = False
        Me.lblNaOsnovu.StylePriority.UseTextAlignment = False
        Me.lblNaOsnovu.Text = "lblNaOsnovu"
        Me.lblNaOsnovu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 357.9166!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(706.9998!, 32.75!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblM05
        '
        Me.lblM05.CanGrow = False
        Me.lblM05.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblM05.LocationFloat = New DevExpress.Utils.PointFloat(415.2493!, 253.375!)
        Me.lblM05.Name = "lblM05"
        Me.lblM05.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM05.SizeF = New System.Drawing.SizeF(291.0415!, 19.33333!)
        Me.lblM05.StylePriority.UseFont = False
        Me.lblM05.StylePriority.UseTextAlignment = False
        Me.lblM05.Text = "lblM05"
        Me.lblM05.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblM05.WordWrap = False
        '
        'lblM04
        '
        Me.lblM04.CanGrow = False
        Me.lblM04.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblM04.LocationFloat = New DevExpress.Utils.PointFloat(415.2491!, 234.0418!)
        Me.lblM04.Name = "lblM04"
        Me.lblM04.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM04.SizeF = New System.Drawing.SizeF(291.0416!, 19.33334!)
        Me.lblM04.StylePriority.UseFont = False
        Me.lblM04.StylePriority.UseTextAlignment = False
        Me.lblM04.Text = "lblM04"
        Me.lblM04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblM04.WordWrap = False
        '
        'lblM03
        '
        Me.lblM03.CanGrow = False
        Me.lblM03.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblM03.LocationFloat = New DevExpress.Utils.PointFloat(415.2493!, 214.7084!)
        Me.lblM03.Name = "lblM03"
        Me.lblM03.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM03.SizeF = New System.Drawing.SizeF(291.0415!, 19.33333!)
        Me.lblM03.StylePriority.UseFont = False
        Me.lblM03.StylePriority.UseTextAlignment = False
        Me.lblM03.Text = "lblM03"
        Me.lblM03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblM03.WordWrap = False
        '
        'lblM02
        '
        Me.lblM02.CanGrow = False
        Me.lblM02.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblM02.LocationFloat = New DevExpress.Utils.PointFloat(415.2491!, 195.375!)
        Me.lblM02.Name = "lblM02"
        Me.lblM02.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM02.SizeF = New System.Drawing.SizeF(291.0416!, 19.33333!)
        Me.lblM02.StylePriority.UseFont = False
        Me.lblM02.StylePriority.UseTextAlignment = False
        Me.lblM02.Text = "lblM02"
        Me.lblM02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblM02.WordWrap = False
        '
        'lblM01
        '
        Me.lblM01.CanGrow = False
        Me.lblM01.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblM01.LocationFloat = New DevExpress.Utils.PointFloat(415.2495!, 176.0417!)
        Me.lblM01.Name = "lblM01"
        Me.lblM01.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM01.SizeF = New System.Drawing.SizeF(291.0416!, 19.33333!)
        Me.lblM01.StylePriority.UseFont = False
        Me.lblM01.StylePriority.UseTextAlignment = False
        Me.lblM01.Text = "lblM01"
        Me.lblM01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblM01.WordWrap = False
        '
        'lblPosiljalac
        '
        Me.lblPosiljalac.CanGrow = False
        Me.lblPosiljalac.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPosiljalac.LocationFloat = New DevExpress.Utils.PointFloat(415.9585!, 133.9583!)
        Me.lblPosiljalac.Name = "lblPosiljalac"
        Me.lblPosiljalac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPosiljalac.SizeF = New System.Drawing.SizeF(127.0833!, 19.33333!)
        Me.lblPosiljalac.StylePriority.UseFont = False
        Me.lblPosiljalac.StylePriority.UseTextAlignment = False
        Me.lblPosiljalac.Text = "lblPosiljalac"
        Me.lblPosiljalac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblPosiljalac.WordWrap = False
        '
        'lblPrimalac
        '
        Me.lblPrimalac.CanGrow = False
        Me.lblPrimalac.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrimalac.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 133.9583!)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrimalac.SizeF = New System.Drawing.SizeF(127.0833!, 19.33333!)
        Me.lblPrimalac.StylePriority.UseFont = False
        Me.lblPrimalac.StylePriority.UseTextAlignment = False
        Me.lblPrimalac.Text = "lblPrimalac"
        Me.lblPrimalac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblPrimalac.WordWrap = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDatumPotpisa2, Me.lblSef2, Me.XrLabel23, Me.XrLabel24, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.lblOsporavamo, Me.lblSaglasniSmo, Me.lblKorisnik, Me.lblM01AA, Me.lblM01A, Me.XrLabel17, Me.lblMP2, Me.lblMP1, Me.lblDatumPotpisa, Me.lblSef, Me.lblMolimo, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.lblUkupno})
        Me.GroupFooter1.HeightF = 413.8387!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        '
        'lblDatumPotpisa2
        '
        Me.lblDatumPotpisa2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblDatumPotpisa2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblDatumPotpisa2.CanGrow = False
        Me.lblDatumPotpisa2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblDatumPotpisa2.LocationFloat = New DevExpress.Utils.PointFloat(108.8539!, 394.5052!)
        Me.lblDatumPotpisa2.Name = "lblDatumPotpisa2"
        Me.lblDatumPotpisa2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumPotpisa2.SizeF = New System.Drawing.SizeF(251.1665!, 19.33337!)
        Me.lblDatumPotpisa2.StylePriority.UseBorderDashStyle = False
        Me.lblDatumPotpisa2.StylePriority.UseBorders = False
        Me.lblDatumPotpisa2.StylePriority.UseFont = False
        Me.lblDatumPotpisa2.StylePriority.UseTextAlignment = False
        Me.lblDatumPotpisa2.Text = "lblDatumPotpisa2"
        Me.lblDatumPotpisa2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDatumPotpisa2.WordWrap = False
        '
        'lblSef2
        '
        Me.lblSef2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblSef2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblSef2.CanGrow = False
        Me.lblSef2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblSef2.LocationFloat = New DevExpress.Utils.PointFloat(455.8329!, 394.5053!)
        Me.lblSef2.Name = "lblSef2"
        Me.lblSef2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSef2.SizeF = New System.Drawing.SizeF(251.1667!, 19.33333!)
        Me.lblSef2.StylePriority.UseBorderDashStyle = False
        Me.lblSef2.StylePriority.UseBorders = False
        Me.lblSef2.StylePriority.UseFont = False
        Me.lblSef2.StylePriority.UseTextAlignment = False
        Me.lblSef2.Text = "lblSef"
        Me.lblSef2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblSef2.WordWrap = False
        '
        'XrLabel23
        '
        Me.XrLabel23.CanGrow = False
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(400.4994!, 394.5053!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(55.33333!, 19.33333!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "M.P."
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrLabel23.WordWrap = False
        '
        'XrLabel24
        '
        Me.XrLabel24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.NAZIV")})
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(455.8329!, 357.0833!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(251.1666!, 19.33333!)
        Me.XrLabel24.StylePriority.UseBorderDashStyle = False
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "XrLabel11"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 334.0833!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(706.2905!, 23.0!)
        Me.XrLabel21.StylePriority.UseBorders = False
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 311.0833!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(706.2905!, 23.0!)
        Me.XrLabel20.StylePriority.UseBorders = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(0.7094066!, 288.0833!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(706.2905!, 23.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        '
        'lblOsporavamo
        '
        Me.lblOsporavamo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblOsporavamo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOsporavamo.CanGrow = False
        Me.lblOsporavamo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblOsporavamo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 268.75!)
        Me.lblOsporavamo.Name = "lblOsporavamo"
        Me.lblOsporavamo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOsporavamo.SizeF = New System.Drawing.SizeF(636.5833!, 19.33334!)
        Me.lblOsporavamo.StylePriority.UseBorderDashStyle = False
        Me.lblOsporavamo.StylePriority.UseBorders = False
        Me.lblOsporavamo.StylePriority.UseFont = False
        Me.lblOsporavamo.StylePriority.UseTextAlignment = False
        Me.lblOsporavamo.Text = "lblOsporavamo"
        Me.lblOsporavamo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblOsporavamo.WordWrap = False
        '
        'lblSaglasniSmo
        '
        Me.lblSaglasniSmo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblSaglasniSmo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSaglasniSmo.CanGrow = False
        Me.lblSaglasniSmo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblSaglasniSmo.LocationFloat = New DevExpress.Utils.PointFloat(0.0001695421!, 169.7778!)
        Me.lblSaglasniSmo.Name = "lblSaglasniSmo"
        Me.lblSaglasniSmo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaglasniSmo.SizeF = New System.Drawing.SizeF(696.9998!, 19.33333!)
        Me.lblSaglasniSmo.StylePriority.UseBorderDashStyle = False
        Me.lblSaglasniSmo.StylePriority.UseBorders = False
        Me.lblSaglasniSmo.StylePriority.UseFont = False
        Me.lblSaglasniSmo.StylePriority.UseTextAlignment = False
        Me.lblSaglasniSmo.Text = "lblSaglasniSmo"
        Me.lblSaglasniSmo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblSaglasniSmo.WordWrap = False
        '
        'lblKorisnik
        '
        Me.lblKorisnik.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKorisnik.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblKorisnik.CanGrow = False
        Me.lblKorisnik.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblKorisnik.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 150.4445!)
        Me.lblKorisnik.Name = "lblKorisnik"
        Me.lblKorisnik.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKorisnik.SizeF = New System.Drawing.SizeF(455.124!, 19.33333!)
        Me.lblKorisnik.StylePriority.UseBorderDashStyle = False
        Me.lblKorisnik.StylePriority.UseBorders = False
        Me.lblKorisnik.StylePriority.UseFont = False
        Me.lblKorisnik.StylePriority.UseTextAlignment = False
        Me.lblKorisnik.Text = "Korisnik: [NAZIV]"
        Me.lblKorisnik.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblKorisnik.WordWrap = False
        '
        'lblM01AA
        '
        Me.lblM01AA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblM01AA.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblM01AA.CanGrow = False
        Me.lblM01AA.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblM01AA.LocationFloat = New DevExpress.Utils.PointFloat(465.1246!, 75.45831!)
        Me.lblM01AA.Name = "lblM01AA"
        Me.lblM01AA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM01AA.SizeF = New System.Drawing.SizeF(241.1663!, 19.33333!)
        Me.lblM01AA.StylePriority.UseBorderDashStyle = False
        Me.lblM01AA.StylePriority.UseBorders = False
        Me.lblM01AA.StylePriority.UseFont = False
        Me.lblM01AA.StylePriority.UseTextAlignment = False
        Me.lblM01AA.Text = "lblM01AA"
        Me.lblM01AA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblM01AA.WordWrap = False
        '
        'lblM01A
        '
        Me.lblM01A.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblM01A.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblM01A.CanGrow = False
        Me.lblM01A.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblM01A.LocationFloat = New DevExpress.Utils.PointFloat(465.1246!, 120.0!)
        Me.lblM01A.Name = "lblM01A"
        Me.lblM01A.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblM01A.SizeF = New System.Drawing.SizeF(241.1663!, 19.33333!)
        Me.lblM01A.StylePriority.UseBorderDashStyle = False
        Me.lblM01A.StylePriority.UseBorders = False
        Me.lblM01A.StylePriority.UseFont = False
        Me.lblM01A.StylePriority.UseTextAlignment = False
        Me.lblM01A.Text = "lblM01A"
        Me.lblM01A.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblM01A.WordWrap = False
        '
        'XrLabel17
        '
        Me.XrLabel17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.NAZIV")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(455.8331!, 189.1111!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(251.1666!, 19.33333!)
        Me.XrLabel17.StylePriority.UseBorderDashStyle = False
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "XrLabel11"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMP2
        '
        Me.lblMP2.CanGrow = False
        Me.lblMP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblMP2.LocationFloat = New DevExpress.Utils.PointFloat(409.7913!, 120.0!)
        Me.lblMP2.Name = "lblMP2"
        Me.lblMP2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMP2.SizeF = New System.Drawing.SizeF(55.33333!, 19.33333!)
        Me.lblMP2.StylePriority.UseFont = False
        Me.lblMP2.StylePriority.UseTextAlignment = False
        Me.lblMP2.Text = "M.P."
        Me.lblMP2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblMP2.WordWrap = False
        '
        'lblMP1
        '
        Me.lblMP1.CanGrow = False
        Me.lblMP1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblMP1.LocationFloat = New DevExpress.Utils.PointFloat(399.7908!, 225.9167!)
        Me.lblMP1.Name = "lblMP1"
        Me.lblMP1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMP1.SizeF = New System.Drawing.SizeF(55.33333!, 19.33333!)
        Me.lblMP1.StylePriority.UseFont = False
        Me.lblMP1.StylePriority.UseTextAlignment = False
        Me.lblMP1.Text = "M.P."
        Me.lblMP1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.lblMP1.WordWrap = False
        '
        'lblDatumPotpisa
        '
        Me.lblDatumPotpisa.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblDatumPotpisa.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblDatumPotpisa.CanGrow = False
        Me.lblDatumPotpisa.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblDatumPotpisa.LocationFloat = New DevExpress.Utils.PointFloat(108.854!, 225.9167!)
        Me.lblDatumPotpisa.Name = "lblDatumPotpisa"
        Me.lblDatumPotpisa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumPotpisa.SizeF = New System.Drawing.SizeF(251.1666!, 19.33334!)
        Me.lblDatumPotpisa.StylePriority.UseBorderDashStyle = False
        Me.lblDatumPotpisa.StylePriority.UseBorders = False
        Me.lblDatumPotpisa.StylePriority.UseFont = False
        Me.lblDatumPotpisa.StylePriority.UseTextAlignment = False
        Me.lblDatumPotpisa.Text = "lblDatumPotpisa"
        Me.lblDatumPotpisa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDatumPotpisa.WordWrap = False
        '
        'lblSef
        '
        Me.lblSef.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblSef.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblSef.CanGrow = False
        Me.lblSef.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblSef.LocationFloat = New DevExpress.Utils.PointFloat(455.124!, 225.9167!)
        Me.lblSef.Name = "lblSef"
        Me.lblSef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSef.SizeF = New System.Drawing.SizeF(251.1667!, 19.33333!)
        Me.lblSef.StylePriority.UseBorderDashStyle = False
        Me.lblSef.StylePriority.UseBorders = False
        Me.lblSef.StylePriority.UseFont = False
        Me.lblSef.StylePriority.UseTextAlignment = False
        Me.lblSef.Text = "lblSef"
        Me.lblSef.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblSef.WordWrap = False
        '
        'lblMolimo
        '
        Me.lblMolimo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblMolimo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMolimo.CanGrow = False
        Me.lblMolimo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblMolimo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 28.0!)
        Me.lblMolimo.Multiline = True
        Me.lblMolimo.Name = "lblMolimo"
        Me.lblMolimo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMolimo.SizeF = New System.Drawing.SizeF(697.0!, 47.45832!)
        Me.lblMolimo.StylePriority.UseBorderDashStyle = False
        Me.lblMolimo.StylePriority.UseBorders = False
        Me.lblMolimo.StylePriority.UseFont = False
        Me.lblMolimo.StylePriority.UseTextAlignment = False
        Me.lblMolimo.Text = "lblMolimo"
        Me.lblMolimo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.BorderWidth = 2.0!
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.OTVORENO")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(590.375!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(116.625!, 23.79169!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseBorderWidth = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel10.Summary = XrSummary1
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.BorderWidth = 2.0!
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.ZATVORENO")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(475.3749!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(115.0!, 23.79166!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseBorderWidth = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel9.Summary = XrSummary2
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.BorderWidth = 2.0!
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTZatvaranje.IZNOS")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(360.0208!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(115.3542!, 23.79169!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel8.Summary = XrSummary3
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUkupno
        '
        Me.lblUkupno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUkupno.BorderWidth = 2.0!
        Me.lblUkupno.CanGrow = False
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(360.0207!, 23.79169!)
        Me.lblUkupno.StylePriority.UseBorders = False
        Me.lblUkupno.StylePriority.UseBorderWidth = False
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        Me.lblUkupno.Text = "lblUkupno"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblUkupno.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 26.04167!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.BorderWidth = 2.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(115.2499!, 23.79169!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseBorderWidth = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.BorderWidth = 2.0!
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(415.2499!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(291.042!, 23.7917!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseBorderWidth = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.BorderWidth = 2.0!
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.0!, 23.79169!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseBorderWidth = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.StylePriority.UseTextAlignment = False
        Me.txtCopyRight.Text = "txtCopyRight"
        Me.txtCopyRight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'IOSReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1, Me.PageFooter})
        Me.DataMember = "DTZatvaranje"
        Me.DataSource = Me.DS_Reports1
        Me.Margins = New System.Drawing.Printing.Margins(80, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DS_Reports1 As DS_Reports
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblM05 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM04 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM03 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM02 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM01 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPosiljalac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrimalac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaOsnovu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape3 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtvoreno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZatvoreno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDani As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDPO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRacun As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatumPotpisa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMolimo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrShape9 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape8 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents txtX As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMP2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMP1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM01A As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM06 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM01AA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKorisnik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaglasniSmo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOsporavamo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSef2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatumPotpisa2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjestoDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKupDob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblM07 As DevExpress.XtraReports.UI.XRLabel
End Class
