<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMNormIzlazReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Visual Studio Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Studio Designer
    'It can be modified using the Visual Studio Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRazlika = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNormIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblNV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRazlika = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNormativ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.fldNC, Me.fldRazlika, Me.fldNormIzlaz, Me.fldIzlaz, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.NV", "{0:n2}")})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(655.2083!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(87.5!, 16.0!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNC
        '
        Me.fldNC.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNC.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldNC.CanGrow = False
        Me.fldNC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.NC")})
        Me.fldNC.LocationFloat = New DevExpress.Utils.PointFloat(585.4166!, 0.0!)
        Me.fldNC.Name = "fldNC"
        Me.fldNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNC.SizeF = New System.Drawing.SizeF(69.79163!, 16.0!)
        Me.fldNC.StylePriority.UseBorderDashStyle = False
        Me.fldNC.StylePriority.UseBorders = False
        Me.fldNC.StylePriority.UseTextAlignment = False
        Me.fldNC.Text = "fldNC"
        Me.fldNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldRazlika
        '
        Me.fldRazlika.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldRazlika.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldRazlika.CanGrow = False
        Me.fldRazlika.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.RAZLIKA")})
        Me.fldRazlika.LocationFloat = New DevExpress.Utils.PointFloat(496.8749!, 0.0!)
        Me.fldRazlika.Name = "fldRazlika"
        Me.fldRazlika.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRazlika.SizeF = New System.Drawing.SizeF(88.54169!, 16.0!)
        Me.fldRazlika.StylePriority.UseBorderDashStyle = False
        Me.fldRazlika.StylePriority.UseBorders = False
        Me.fldRazlika.StylePriority.UseTextAlignment = False
        Me.fldRazlika.Text = "fldRazlika"
        Me.fldRazlika.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNormIzlaz
        '
        Me.fldNormIzlaz.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNormIzlaz.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldNormIzlaz.CanGrow = False
        Me.fldNormIzlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.NORM_IZLAZ")})
        Me.fldNormIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(412.4999!, 0.0!)
        Me.fldNormIzlaz.Name = "fldNormIzlaz"
        Me.fldNormIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNormIzlaz.SizeF = New System.Drawing.SizeF(84.375!, 16.0!)
        Me.fldNormIzlaz.StylePriority.UseBorderDashStyle = False
        Me.fldNormIzlaz.StylePriority.UseBorders = False
        Me.fldNormIzlaz.StylePriority.UseTextAlignment = False
        Me.fldNormIzlaz.Text = "fldNormIzlaz"
        Me.fldNormIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldIzlaz
        '
        Me.fldIzlaz.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldIzlaz.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldIzlaz.CanGrow = False
        Me.fldIzlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.IZLAZ")})
        Me.fldIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(331.25!, 0.0!)
        Me.fldIzlaz.Name = "fldIzlaz"
        Me.fldIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIzlaz.SizeF = New System.Drawing.SizeF(81.25!, 16.0!)
        Me.fldIzlaz.StylePriority.UseBorderDashStyle = False
        Me.fldIzlaz.StylePriority.UseBorders = False
        Me.fldIzlaz.StylePriority.UseTextAlignment = False
        Me.fldIzlaz.Text = "fldIzlaz"
        Me.fldIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.JM")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(288.5417!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(42.70833!, 16.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.NAZIV")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(188.5417!, 16.0!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTNormIzlaz.SIFRA")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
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
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblNV, Me.lblNC, Me.lblRazlika, Me.lblNormativ, Me.lblIzlaz, Me.lblJM, Me.lblNaziv, Me.lblSifra})
        Me.PageHeader.HeightF = 36.54168!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNV
        '
        Me.lblNV.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblNV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNV.LocationFloat = New DevExpress.Utils.PointFloat(655.2083!, 0.0!)
        Me.lblNV.Name = "lblNV"
        Me.lblNV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNV.SizeF = New System.Drawing.SizeF(87.5!, 36.54168!)
        Me.lblNV.StylePriority.UseBorders = False
        Me.lblNV.StylePriority.UseFont = False
        Me.lblNV.StylePriority.UseTextAlignment = False
        Me.lblNV.Text = "lblNV"
        Me.lblNV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNC
        '
        Me.lblNC.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNC.LocationFloat = New DevExpress.Utils.PointFloat(585.4166!, 0.0!)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNC.SizeF = New System.Drawing.SizeF(69.79163!, 36.54168!)
        Me.lblNC.StylePriority.UseBorders = False
        Me.lblNC.StylePriority.UseFont = False
        Me.lblNC.StylePriority.UseTextAlignment = False
        Me.lblNC.Text = "lblNC"
        Me.lblNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRazlika
        '
        Me.lblRazlika.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRazlika.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRazlika.LocationFloat = New DevExpress.Utils.PointFloat(496.8749!, 0.0!)
        Me.lblRazlika.Name = "lblRazlika"
        Me.lblRazlika.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRazlika.SizeF = New System.Drawing.SizeF(88.54169!, 36.54168!)
        Me.lblRazlika.StylePriority.UseBorders = False
        Me.lblRazlika.StylePriority.UseFont = False
        Me.lblRazlika.StylePriority.UseTextAlignment = False
        Me.lblRazlika.Text = "lblRazlika"
        Me.lblRazlika.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNormativ
        '
        Me.lblNormativ.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNormativ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNormativ.LocationFloat = New DevExpress.Utils.PointFloat(412.4999!, 0.0!)
        Me.lblNormativ.Name = "lblNormativ"
        Me.lblNormativ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNormativ.SizeF = New System.Drawing.SizeF(84.375!, 36.54168!)
        Me.lblNormativ.StylePriority.UseBorders = False
        Me.lblNormativ.StylePriority.UseFont = False
        Me.lblNormativ.StylePriority.UseTextAlignment = False
        Me.lblNormativ.Text = "lblNormativ"
        Me.lblNormativ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIzlaz
        '
        Me.lblIzlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIzlaz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(331.25!, 0.0!)
        Me.lblIzlaz.Name = "lblIzlaz"
        Me.lblIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzlaz.SizeF = New System.Drawing.SizeF(81.25!, 36.54168!)
        Me.lblIzlaz.StylePriority.UseBorders = False
        Me.lblIzlaz.StylePriority.UseFont = False
        Me.lblIzlaz.StylePriority.UseTextAlignment = False
        Me.lblIzlaz.Text = "lblIzlaz"
        Me.lblIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJM
        '
        Me.lblJM.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(288.5417!, 0.0!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(42.70834!, 36.54168!)
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.StylePriority.UseTextAlignment = False
        Me.lblJM.Text = "lblJM"
        Me.lblJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(188.5417!, 36.54168!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(100.0!, 36.54168!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtTitle, Me.txtSubTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 105.6666!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(742.7083!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.00003178914!, 29.99999!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(742.7083!, 32.74998!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtSubTitle
        '
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 62.91666!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(742.7083!, 32.74998!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.HeightF = 17.29157!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(325.0!, 17.29157!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(325.0!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 17.29157!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(424.9999!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(317.7084!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCopyRight, Me.XrPageInfo1, Me.txtUser})
        Me.PageFooter.HeightF = 17.29157!
        Me.PageFooter.Name = "PageFooter"
        '
        'RMNormIzlazReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportHeader, Me.ReportFooter, Me.PageFooter})
        Me.DataMember = "DTNormIzlaz"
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
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRazlika As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNormIzlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldIzlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblNV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRazlika As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNormativ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIzlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
End Class
