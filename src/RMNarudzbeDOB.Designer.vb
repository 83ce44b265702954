<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMNarudzbeDOB
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPotvrdjeno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNaruceno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldST3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldST2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New RMIzvjestaji()
        Me.GHSKLAD = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblSumIZNOS = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumIsporuceno = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumNaruceno = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatumNarudzbe = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNarucilac = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDobavljac = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIsporuceno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblnaruceno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBarKod = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKatBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDOK = New DevExpress.XtraReports.UI.XRLabel()
        Me.PNLB = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblNar7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNar6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNar1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNar2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNar3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblnar4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNar5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PNLA = New DevExpress.XtraReports.UI.XRPanel()
        Me.fldFA7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFA6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFA1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFA2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFA3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFA4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFA5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblDatUgovora = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojUgovora = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUgovor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZaSkladiste = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.fldSumNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPaketi = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldNV, Me.XrLabel6, Me.fldValuta, Me.fldCijena, Me.fldPotvrdjeno, Me.fldNaruceno, Me.fldST3, Me.fldST2, Me.XrLabel12})
        Me.Detail.HeightF = 16.75!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldNV
        '
        Me.fldNV.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldNV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldNV.CanGrow = False
        Me.fldNV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV", "{0:n2}")})
        Me.fldNV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.fldNV.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 0.0!)
        Me.fldNV.Name = "fldNV"
        Me.fldNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNV.SizeF = New System.Drawing.SizeF(74.08325!, 16.75!)
        Me.fldNV.StylePriority.UseBorderDashStyle = False
        Me.fldNV.StylePriority.UseBorders = False
        Me.fldNV.StylePriority.UseFont = False
        Me.fldNV.StylePriority.UseTextAlignment = False
        Me.fldNV.Text = "fldNV"
        Me.fldNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldNV.Visible = False
        '
        'XrLabel6
        '
        Me.XrLabel6.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_UNESENIBARKOD")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(128.6458!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(110.9375!, 16.75!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.WordWrap = False
        '
        'fldValuta
        '
        Me.fldValuta.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldValuta.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldValuta.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldValuta.CanGrow = False
        Me.fldValuta.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_VALUTA")})
        Me.fldValuta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldValuta.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 0.0!)
        Me.fldValuta.Name = "fldValuta"
        Me.fldValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldValuta.SizeF = New System.Drawing.SizeF(74.08337!, 16.75!)
        Me.fldValuta.StylePriority.UseBorderDashStyle = False
        Me.fldValuta.StylePriority.UseBorders = False
        Me.fldValuta.StylePriority.UseFont = False
        Me.fldValuta.StylePriority.UseTextAlignment = False
        Me.fldValuta.Text = "fldValuta"
        Me.fldValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fldCijena
        '
        Me.fldCijena.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCijena.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldCijena.CanGrow = False
        Me.fldCijena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_FC")})
        Me.fldCijena.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldCijena.LocationFloat = New DevExpress.Utils.PointFloat(595.8333!, 0.0!)
        Me.fldCijena.Name = "fldCijena"
        Me.fldCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCijena.SizeF = New System.Drawing.SizeF(77.08337!, 16.75!)
        Me.fldCijena.StylePriority.UseBorderDashStyle = False
        Me.fldCijena.StylePriority.UseBorders = False
        Me.fldCijena.StylePriority.UseFont = False
        Me.fldCijena.StylePriority.UseTextAlignment = False
        Me.fldCijena.Text = "fldCijena"
        Me.fldCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldPotvrdjeno
        '
        Me.fldPotvrdjeno.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldPotvrdjeno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPotvrdjeno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPotvrdjeno.CanGrow = False
        Me.fldPotvrdjeno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.fldPotvrdjeno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldPotvrdjeno.LocationFloat = New DevExpress.Utils.PointFloat(514.5833!, 0.0!)
        Me.fldPotvrdjeno.Name = "fldPotvrdjeno"
        Me.fldPotvrdjeno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPotvrdjeno.SizeF = New System.Drawing.SizeF(81.25!, 16.75!)
        Me.fldPotvrdjeno.StylePriority.UseBorderDashStyle = False
        Me.fldPotvrdjeno.StylePriority.UseBorders = False
        Me.fldPotvrdjeno.StylePriority.UseFont = False
        Me.fldPotvrdjeno.StylePriority.UseTextAlignment = False
        Me.fldPotvrdjeno.Text = "fldPotvrdjeno"
        Me.fldPotvrdjeno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNaruceno
        '
        Me.fldNaruceno.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldNaruceno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNaruceno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldNaruceno.CanGrow = False
        Me.fldNaruceno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_UDIOZAVODA")})
        Me.fldNaruceno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldNaruceno.LocationFloat = New DevExpress.Utils.PointFloat(429.1667!, 0.0!)
        Me.fldNaruceno.Name = "fldNaruceno"
        Me.fldNaruceno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNaruceno.SizeF = New System.Drawing.SizeF(85.41666!, 16.75!)
        Me.fldNaruceno.StylePriority.UseBorderDashStyle = False
        Me.fldNaruceno.StylePriority.UseBorders = False
        Me.fldNaruceno.StylePriority.UseFont = False
        Me.fldNaruceno.StylePriority.UseTextAlignment = False
        Me.fldNaruceno.Text = "fldNaruceno"
        Me.fldNaruceno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldST3
        '
        Me.fldST3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldST3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldST3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.fldST3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldST3.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 0.0!)
        Me.fldST3.Multiline = True
        Me.fldST3.Name = "fldST3"
        Me.fldST3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldST3.SizeF = New System.Drawing.SizeF(189.5833!, 16.75!)
        Me.fldST3.StylePriority.UseBorderDashStyle = False
        Me.fldST3.StylePriority.UseBorders = False
        Me.fldST3.StylePriority.UseFont = False
        Me.fldST3.Text = "fldST3"
        '
        'fldST2
        '
        Me.fldST2.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldST2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldST2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldST2.CanGrow = False
        Me.fldST2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_KATBR")})
        Me.fldST2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldST2.LocationFloat = New DevExpress.Utils.PointFloat(28.64583!, 0.0!)
        Me.fldST2.Multiline = True
        Me.fldST2.Name = "fldST2"
        Me.fldST2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldST2.SizeF = New System.Drawing.SizeF(100.0!, 16.75!)
        Me.fldST2.StylePriority.UseBorderDashStyle = False
        Me.fldST2.StylePriority.UseBorders = False
        Me.fldST2.StylePriority.UseFont = False
        Me.fldST2.Text = "fldST2"
        '
        'XrLabel12
        '
        Me.XrLabel12.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.RBR")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(28.64583!, 16.75!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary1
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        'GHSKLAD
        '
        Me.GHSKLAD.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSumIZNOS, Me.sumIsporuceno, Me.sumNaruceno, Me.XrLabel15})
        Me.GHSKLAD.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("SKL_NAZIV", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHSKLAD.HeightF = 29.00004!
        Me.GHSKLAD.Name = "GHSKLAD"
        '
        'lblSumIZNOS
        '
        Me.lblSumIZNOS.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.lblSumIZNOS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblSumIZNOS.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblSumIZNOS.CanGrow = False
        Me.lblSumIZNOS.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV")})
        Me.lblSumIZNOS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumIZNOS.LocationFloat = New DevExpress.Utils.PointFloat(595.8331!, 6.00001!)
        Me.lblSumIZNOS.Name = "lblSumIZNOS"
        Me.lblSumIZNOS.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSumIZNOS.SizeF = New System.Drawing.SizeF(151.1669!, 23.00003!)
        Me.lblSumIZNOS.StylePriority.UseBorderDashStyle = False
        Me.lblSumIZNOS.StylePriority.UseBorders = False
        Me.lblSumIZNOS.StylePriority.UseFont = False
        Me.lblSumIZNOS.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblSumIZNOS.Summary = XrSummary2
        Me.lblSumIZNOS.Text = "lblSumIZNOS"
        Me.lblSumIZNOS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'sumIsporuceno
        '
        Me.sumIsporuceno.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.sumIsporuceno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.sumIsporuceno.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.sumIsporuceno.CanGrow = False
        Me.sumIsporuceno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.sumIsporuceno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.sumIsporuceno.LocationFloat = New DevExpress.Utils.PointFloat(514.5833!, 6.00001!)
        Me.sumIsporuceno.Name = "sumIsporuceno"
        Me.sumIsporuceno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIsporuceno.SizeF = New System.Drawing.SizeF(81.25!, 23.00003!)
        Me.sumIsporuceno.StylePriority.UseBorderDashStyle = False
        Me.sumIsporuceno.StylePriority.UseBorders = False
        Me.sumIsporuceno.StylePriority.UseFont = False
        Me.sumIsporuceno.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.IgnoreNullValues = True
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIsporuceno.Summary = XrSummary5
        Me.sumIsporuceno.Text = "sumIsporuceno"
        Me.sumIsporuceno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'sumNaruceno
        '
        Me.sumNaruceno.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.sumNaruceno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.sumNaruceno.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.sumNaruceno.CanGrow = False
        Me.sumNaruceno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_UDIOZAVODA")})
        Me.sumNaruceno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.sumNaruceno.LocationFloat = New DevExpress.Utils.PointFloat(429.1667!, 6.00001!)
        Me.sumNaruceno.Name = "sumNaruceno"
        Me.sumNaruceno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumNaruceno.SizeF = New System.Drawing.SizeF(85.41666!, 23.00003!)
        Me.sumNaruceno.StylePriority.UseBorderDashStyle = False
        Me.sumNaruceno.StylePriority.UseBorders = False
        Me.sumNaruceno.StylePriority.UseFont = False
        Me.sumNaruceno.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumNaruceno.Summary = XrSummary3
        Me.sumNaruceno.Text = "sumNaruceno"
        Me.sumNaruceno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.SKL_NAZIV")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 6.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(429.1666!, 23.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'lblDatum
        '
        Me.lblDatum.CanGrow = False
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(521.375!, 229.4582!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(102.0833!, 18.0!)
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDatumNarudzbe
        '
        Me.lblDatumNarudzbe.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblDatumNarudzbe.LocationFloat = New DevExpress.Utils.PointFloat(623.4584!, 229.4582!)
        Me.lblDatumNarudzbe.Name = "lblDatumNarudzbe"
        Me.lblDatumNarudzbe.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumNarudzbe.SizeF = New System.Drawing.SizeF(113.5417!, 18.0!)
        Me.lblDatumNarudzbe.StylePriority.UseFont = False
        Me.lblDatumNarudzbe.StylePriority.UseTextAlignment = False
        Me.lblDatumNarudzbe.Text = "lblDatumNarudzbe"
        Me.lblDatumNarudzbe.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNarucilac
        '
        Me.lblNarucilac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNarucilac.LocationFloat = New DevExpress.Utils.PointFloat(451.5833!, 10.00001!)
        Me.lblNarucilac.Name = "lblNarucilac"
        Me.lblNarucilac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNarucilac.SizeF = New System.Drawing.SizeF(285.4167!, 20.41667!)
        Me.lblNarucilac.StylePriority.UseFont = False
        Me.lblNarucilac.Text = "lblNarucilac"
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDobavljac.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 10.00001!)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDobavljac.SizeF = New System.Drawing.SizeF(285.4167!, 20.41667!)
        Me.lblDobavljac.StylePriority.UseFont = False
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'lblValuta
        '
        Me.lblValuta.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 268.7499!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(74.08331!, 41.75!)
        Me.lblValuta.StylePriority.UseBorders = False
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "lblValuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijena
        '
        Me.lblCijena.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijena.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCijena.LocationFloat = New DevExpress.Utils.PointFloat(595.8331!, 268.7499!)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijena.SizeF = New System.Drawing.SizeF(77.08356!, 41.75!)
        Me.lblCijena.StylePriority.UseBorders = False
        Me.lblCijena.StylePriority.UseFont = False
        Me.lblCijena.StylePriority.UseTextAlignment = False
        Me.lblCijena.Text = "lblCijena"
        Me.lblCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIsporuceno
        '
        Me.lblIsporuceno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIsporuceno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIsporuceno.LocationFloat = New DevExpress.Utils.PointFloat(514.5833!, 268.7499!)
        Me.lblIsporuceno.Name = "lblIsporuceno"
        Me.lblIsporuceno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIsporuceno.SizeF = New System.Drawing.SizeF(81.25006!, 41.75!)
        Me.lblIsporuceno.StylePriority.UseBorders = False
        Me.lblIsporuceno.StylePriority.UseFont = False
        Me.lblIsporuceno.StylePriority.UseTextAlignment = False
        Me.lblIsporuceno.Text = "lblIsporuceno"
        Me.lblIsporuceno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblnaruceno
        '
        Me.lblnaruceno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblnaruceno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblnaruceno.LocationFloat = New DevExpress.Utils.PointFloat(429.1667!, 268.7499!)
        Me.lblnaruceno.Name = "lblnaruceno"
        Me.lblnaruceno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblnaruceno.SizeF = New System.Drawing.SizeF(85.41666!, 41.75!)
        Me.lblnaruceno.StylePriority.UseBorders = False
        Me.lblnaruceno.StylePriority.UseFont = False
        Me.lblnaruceno.StylePriority.UseTextAlignment = False
        Me.lblnaruceno.Text = "lblnaruceno"
        Me.lblnaruceno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 268.75!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(189.5833!, 41.74994!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblBarKod
        '
        Me.lblBarKod.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBarKod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBarKod.LocationFloat = New DevExpress.Utils.PointFloat(128.6458!, 268.7499!)
        Me.lblBarKod.Name = "lblBarKod"
        Me.lblBarKod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBarKod.SizeF = New System.Drawing.SizeF(110.9375!, 41.75!)
        Me.lblBarKod.StylePriority.UseBorders = False
        Me.lblBarKod.StylePriority.UseFont = False
        Me.lblBarKod.StylePriority.UseTextAlignment = False
        Me.lblBarKod.Text = "lblBarKod"
        Me.lblBarKod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKatBr
        '
        Me.lblKatBr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKatBr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKatBr.LocationFloat = New DevExpress.Utils.PointFloat(28.64583!, 268.7499!)
        Me.lblKatBr.Name = "lblKatBr"
        Me.lblKatBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKatBr.SizeF = New System.Drawing.SizeF(100.0!, 41.75!)
        Me.lblKatBr.StylePriority.UseBorders = False
        Me.lblKatBr.StylePriority.UseFont = False
        Me.lblKatBr.StylePriority.UseTextAlignment = False
        Me.lblKatBr.Text = "lblKatBr"
        Me.lblKatBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBR
        '
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 268.75!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(28.64583!, 41.74994!)
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "lblRBR"
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOK")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(265.625!, 219.0416!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(204.7082!, 33.41666!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDOK
        '
        Me.lblDOK.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblDOK.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 187.7083!)
        Me.lblDOK.Name = "lblDOK"
        Me.lblDOK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDOK.SizeF = New System.Drawing.SizeF(729.0833!, 31.33333!)
        Me.lblDOK.StylePriority.UseFont = False
        Me.lblDOK.StylePriority.UseTextAlignment = False
        Me.lblDOK.Text = "lblDOK"
        Me.lblDOK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PNLB
        '
        Me.PNLB.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PNLB.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblNar7, Me.lblNar6, Me.lblNar1, Me.lblNar2, Me.lblNar3, Me.lblnar4, Me.lblNar5})
        Me.PNLB.LocationFloat = New DevExpress.Utils.PointFloat(451.5833!, 30.41668!)
        Me.PNLB.Name = "PNLB"
        Me.PNLB.SizeF = New System.Drawing.SizeF(287.5!, 146.0833!)
        Me.PNLB.StylePriority.UseBorders = False
        '
        'lblNar7
        '
        Me.lblNar7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNar7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNar7.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 118.0!)
        Me.lblNar7.Name = "lblNar7"
        Me.lblNar7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNar7.SizeF = New System.Drawing.SizeF(267.5001!, 18.0!)
        Me.lblNar7.StylePriority.UseBorders = False
        Me.lblNar7.StylePriority.UseFont = False
        Me.lblNar7.Text = "lblNar7"
        '
        'lblNar6
        '
        Me.lblNar6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNar6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNar6.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 100.0!)
        Me.lblNar6.Name = "lblNar6"
        Me.lblNar6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNar6.SizeF = New System.Drawing.SizeF(267.5!, 18.0!)
        Me.lblNar6.StylePriority.UseBorders = False
        Me.lblNar6.StylePriority.UseFont = False
        Me.lblNar6.Text = "lblNar6"
        '
        'lblNar1
        '
        Me.lblNar1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNar1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNar1.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 10.00001!)
        Me.lblNar1.Name = "lblNar1"
        Me.lblNar1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNar1.SizeF = New System.Drawing.SizeF(267.5!, 18.0!)
        Me.lblNar1.StylePriority.UseBorders = False
        Me.lblNar1.StylePriority.UseFont = False
        Me.lblNar1.Text = "lblNar1"
        '
        'lblNar2
        '
        Me.lblNar2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNar2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblNar2.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 28.00001!)
        Me.lblNar2.Name = "lblNar2"
        Me.lblNar2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNar2.SizeF = New System.Drawing.SizeF(267.5!, 18.0!)
        Me.lblNar2.StylePriority.UseBorders = False
        Me.lblNar2.StylePriority.UseFont = False
        Me.lblNar2.Text = "lblNar2"
        '
        'lblNar3
        '
        Me.lblNar3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNar3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblNar3.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 46.0!)
        Me.lblNar3.Name = "lblNar3"
        Me.lblNar3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNar3.SizeF = New System.Drawing.SizeF(267.5!, 18.0!)
        Me.lblNar3.StylePriority.UseBorders = False
        Me.lblNar3.StylePriority.UseFont = False
        Me.lblNar3.Text = "lblNar3"
        '
        'lblnar4
        '
        Me.lblnar4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblnar4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblnar4.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 64.0!)
        Me.lblnar4.Name = "lblnar4"
        Me.lblnar4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblnar4.SizeF = New System.Drawing.SizeF(267.5!, 18.0!)
        Me.lblnar4.StylePriority.UseBorders = False
        Me.lblnar4.StylePriority.UseFont = False
        Me.lblnar4.Text = "lblnar4"
        '
        'lblNar5
        '
        Me.lblNar5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNar5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblNar5.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 82.0!)
        Me.lblNar5.Name = "lblNar5"
        Me.lblNar5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNar5.SizeF = New System.Drawing.SizeF(267.5!, 18.0!)
        Me.lblNar5.StylePriority.UseBorders = False
        Me.lblNar5.StylePriority.UseFont = False
        Me.lblNar5.Text = "lblNar5"
        '
        'PNLA
        '
        Me.PNLA.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PNLA.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldFA7, Me.fldFA6, Me.fldFA1, Me.fldFA2, Me.fldFA3, Me.fldFA4, Me.fldFA5})
        Me.PNLA.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 30.41668!)
        Me.PNLA.Name = "PNLA"
        Me.PNLA.SizeF = New System.Drawing.SizeF(285.4167!, 146.0833!)
        Me.PNLA.StylePriority.UseBorders = False
        '
        'fldFA7
        '
        Me.fldFA7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.P_FAX")})
        Me.fldFA7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldFA7.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 118.0!)
        Me.fldFA7.Name = "fldFA7"
        Me.fldFA7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA7.SizeF = New System.Drawing.SizeF(265.4165!, 18.0!)
        Me.fldFA7.StylePriority.UseBorders = False
        Me.fldFA7.StylePriority.UseFont = False
        Me.fldFA7.Text = "fldFA7"
        '
        'fldFA6
        '
        Me.fldFA6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.P_TEL")})
        Me.fldFA6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldFA6.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 100.0!)
        Me.fldFA6.Name = "fldFA6"
        Me.fldFA6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA6.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
        Me.fldFA6.StylePriority.UseBorders = False
        Me.fldFA6.StylePriority.UseFont = False
        Me.fldFA6.Text = "fldFA6"
        '
        'fldFA1
        '
        Me.fldFA1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.P_NAZIV")})
        Me.fldFA1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldFA1.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 10.00001!)
        Me.fldFA1.Multiline = True
        Me.fldFA1.Name = "fldFA1"
        Me.fldFA1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA1.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
        Me.fldFA1.StylePriority.UseBorders = False
        Me.fldFA1.StylePriority.UseFont = False
        Me.fldFA1.Text = "fldFA1"
        '
        'fldFA2
        '
        Me.fldFA2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.P_JIB")})
        Me.fldFA2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFA2.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 28.00001!)
        Me.fldFA2.Name = "fldFA2"
        Me.fldFA2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA2.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
        Me.fldFA2.StylePriority.UseBorders = False
        Me.fldFA2.StylePriority.UseFont = False
        Me.fldFA2.Text = "fldFA2"
        '
        'fldFA3
        '
        Me.fldFA3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.P_ULICA")})
        Me.fldFA3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFA3.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 46.0!)
        Me.fldFA3.Name = "fldFA3"
        Me.fldFA3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA3.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
        Me.fldFA3.StylePriority.UseBorders = False
        Me.fldFA3.StylePriority.UseFont = False
        Me.fldFA3.Text = "fldFA3"
        '
        'fldFA4
        '
        Me.fldFA4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.P_ZIP")})
        Me.fldFA4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFA4.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 64.0!)
        Me.fldFA4.Name = "fldFA4"
        Me.fldFA4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA4.SizeF = New System.Drawing.SizeF(265.4166!, 18.0!)
        Me.fldFA4.StylePriority.UseBorders = False
        Me.fldFA4.StylePriority.UseFont = False
        Me.fldFA4.Text = "fldFA4"
        '
        'fldFA5
        '
        Me.fldFA5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.PARTNERGRAD")})
        Me.fldFA5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFA5.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 82.0!)
        Me.fldFA5.Name = "fldFA5"
        Me.fldFA5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA5.SizeF = New System.Drawing.SizeF(265.4167!, 18.0!)
        Me.fldFA5.StylePriority.UseBorders = False
        Me.fldFA5.StylePriority.UseFont = False
        Me.fldFA5.Text = "fldFA5"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.HeightF = 5.125109!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblDatUgovora
        '
        Me.lblDatUgovora.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDatUgovora.CanGrow = False
        Me.lblDatUgovora.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatUgovora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 96.99999!)
        Me.lblDatUgovora.Name = "lblDatUgovora"
        Me.lblDatUgovora.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatUgovora.SizeF = New System.Drawing.SizeF(117.7083!, 16.0!)
        Me.lblDatUgovora.StylePriority.UseBorders = False
        Me.lblDatUgovora.StylePriority.UseFont = False
        Me.lblDatUgovora.StylePriority.UseTextAlignment = False
        Me.lblDatUgovora.Text = "datugovora"
        Me.lblDatUgovora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBrojUgovora
        '
        Me.lblBrojUgovora.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBrojUgovora.CanGrow = False
        Me.lblBrojUgovora.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBrojUgovora.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 81.00001!)
        Me.lblBrojUgovora.Name = "lblBrojUgovora"
        Me.lblBrojUgovora.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojUgovora.SizeF = New System.Drawing.SizeF(117.7083!, 16.0!)
        Me.lblBrojUgovora.StylePriority.UseBorders = False
        Me.lblBrojUgovora.StylePriority.UseFont = False
        Me.lblBrojUgovora.StylePriority.UseTextAlignment = False
        Me.lblBrojUgovora.Text = "broj ugov"
        Me.lblBrojUgovora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblUgovor
        '
        Me.lblUgovor.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblUgovor.CanGrow = False
        Me.lblUgovor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUgovor.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 65.00002!)
        Me.lblUgovor.Name = "lblUgovor"
        Me.lblUgovor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUgovor.SizeF = New System.Drawing.SizeF(117.7083!, 16.0!)
        Me.lblUgovor.StylePriority.UseBorders = False
        Me.lblUgovor.StylePriority.UseFont = False
        Me.lblUgovor.StylePriority.UseTextAlignment = False
        Me.lblUgovor.Text = "ugov"
        Me.lblUgovor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_NAPOMENA")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(672.9167!, 16.9583!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'lblPotpis1
        '
        Me.lblPotpis1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis1.LocationFloat = New DevExpress.Utils.PointFloat(587.0!, 97.00006!)
        Me.lblPotpis1.Name = "lblPotpis1"
        Me.lblPotpis1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis1.SizeF = New System.Drawing.SizeF(160.0!, 17.5!)
        Me.lblPotpis1.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis1.StylePriority.UseBorders = False
        Me.lblPotpis1.StylePriority.UseFont = False
        Me.lblPotpis1.StylePriority.UseTextAlignment = False
        Me.lblPotpis1.Text = "lblPotpis1"
        Me.lblPotpis1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.95829!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(117.7083!, 16.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Order No.:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DATDOKPRATECI", "{0:dd.MM.yyyy.}")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(117.7083!, 48.95833!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(311.4582!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.SKL_NAZIV")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(117.7083!, 16.9583!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(311.4582!, 16.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.WordWrap = False
        '
        'lblZaSkladiste
        '
        Me.lblZaSkladiste.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblZaSkladiste.CanGrow = False
        Me.lblZaSkladiste.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZaSkladiste.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.9583!)
        Me.lblZaSkladiste.Name = "lblZaSkladiste"
        Me.lblZaSkladiste.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZaSkladiste.SizeF = New System.Drawing.SizeF(117.7083!, 16.0!)
        Me.lblZaSkladiste.StylePriority.UseBorders = False
        Me.lblZaSkladiste.StylePriority.UseFont = False
        Me.lblZaSkladiste.StylePriority.UseTextAlignment = False
        Me.lblZaSkladiste.Text = "lblZaSkladiste"
        Me.lblZaSkladiste.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOKPRATECI", "{0:dd.MM.yy.}")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(117.7083!, 32.95835!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(311.4582!, 16.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.95833!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(117.7083!, 16.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Order Date:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.UV_NAZIV")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(117.7083!, 65.00009!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(311.4582!, 16.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.UV_ADRESA")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(117.7083!, 81.00008!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(311.4582!, 16.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel10.WordWrap = False
        '
        'XrLabel14
        '
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DATUM_VRIJEME", "{0:dd.MM.yyyy.}")})
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(117.7083!, 97.00006!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(153.6458!, 16.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel14.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 21.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(313.5416!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(115.625!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(317.8334!, 17.29157!)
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
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(313.5416!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9, Me.XrLabel8})
        Me.Detail1.HeightF = 22.75002!
        Me.Detail1.Name = "Detail1"
        Me.Detail1.Visible = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.75002!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(747.0!, 6.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_DODATNIOPIS")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(747.0!, 16.75!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPaketi, Me.lblDobavljac, Me.PNLA, Me.lblNarucilac, Me.PNLB, Me.lblDOK, Me.XrLabel11, Me.lblDatumNarudzbe, Me.lblDatum, Me.lblRBR, Me.lblKatBr, Me.lblBarKod, Me.lblNaziv, Me.lblnaruceno, Me.lblIsporuceno, Me.lblCijena, Me.lblValuta})
        Me.ReportHeader.HeightF = 310.4999!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldSumNV, Me.XrLabel7, Me.XrLabel3, Me.XrLabel10, Me.XrLabel13, Me.XrLabel5, Me.XrLabel14, Me.lblZaSkladiste, Me.XrLabel1, Me.XrLabel2, Me.XrLabel4, Me.lblUgovor, Me.lblBrojUgovora, Me.lblDatUgovora, Me.lblPotpis1})
        Me.ReportFooter.HeightF = 114.5001!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'fldSumNV
        '
        Me.fldSumNV.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldSumNV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldSumNV.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSumNV.CanGrow = False
        Me.fldSumNV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV")})
        Me.fldSumNV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldSumNV.LocationFloat = New DevExpress.Utils.PointFloat(672.9168!, 0.0!)
        Me.fldSumNV.Name = "fldSumNV"
        Me.fldSumNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumNV.SizeF = New System.Drawing.SizeF(74.08325!, 16.75!)
        Me.fldSumNV.StylePriority.UseBorderDashStyle = False
        Me.fldSumNV.StylePriority.UseBorders = False
        Me.fldSumNV.StylePriority.UseFont = False
        Me.fldSumNV.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldSumNV.Summary = XrSummary4
        Me.fldSumNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldSumNV.Visible = False
        '
        'lblPaketi
        '
        Me.lblPaketi.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblPaketi.LocationFloat = New DevExpress.Utils.PointFloat(521.3749!, 247.4582!)
        Me.lblPaketi.Name = "lblPaketi"
        Me.lblPaketi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPaketi.SizeF = New System.Drawing.SizeF(215.6252!, 17.99998!)
        Me.lblPaketi.StylePriority.UseFont = False
        Me.lblPaketi.StylePriority.UseTextAlignment = False
        Me.lblPaketi.Text = "lblPaketi"
        Me.lblPaketi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'RMNarudzbeDOB
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GHSKLAD, Me.GroupFooter1, Me.PageFooter, Me.DetailReport, Me.ReportHeader, Me.ReportFooter})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents GHSKLAD As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PNLB As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblNar1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNar2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNar3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblnar4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNar5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PNLA As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents fldFA1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFA2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFA3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFA4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFA5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDOK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPotvrdjeno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNaruceno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldST3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldST2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIsporuceno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblnaruceno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBarKod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKatBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNarucilac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDobavljac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNar7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNar6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFA7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFA6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZaSkladiste As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatumNarudzbe As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatUgovora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojUgovora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUgovor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblSumIZNOS As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumIsporuceno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumNaruceno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumNV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPaketi As DevExpress.XtraReports.UI.XRLabel
End Class
