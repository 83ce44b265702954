<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMInventuraLReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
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
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldRazManjak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRazVisak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRazNiv = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRazSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRazStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldInvSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldInvCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldInvStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKnjigSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKnjigCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKnjigStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtSkladNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSklad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSkladiste = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblManjak = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVisak = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNivelcija = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStanje3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRazlike = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStanje2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijena2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInventura = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKnjigovodstvo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSastavio = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNapomena = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldRazManjak, Me.fldRazVisak, Me.fldRazNiv, Me.fldRazSaldo, Me.fldRazStanje, Me.fldInvSaldo, Me.fldInvCijena, Me.fldInvStanje, Me.fldKnjigSaldo, Me.fldKnjigCijena, Me.fldKnjigStanje, Me.XrLabel7, Me.XrLabel6, Me.XrLabel4, Me.XrLabel3})
        Me.Detail.HeightF = 14.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldRazManjak
        '
        Me.fldRazManjak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldRazManjak.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldRazManjak.CanGrow = False
        Me.fldRazManjak.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_DOKTOR")})
        Me.fldRazManjak.LocationFloat = New DevExpress.Utils.PointFloat(1019.208!, 0.0!)
        Me.fldRazManjak.Name = "fldRazManjak"
        Me.fldRazManjak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRazManjak.SizeF = New System.Drawing.SizeF(66.83301!, 14.0!)
        Me.fldRazManjak.StylePriority.UseBorderDashStyle = False
        Me.fldRazManjak.StylePriority.UseBorders = False
        Me.fldRazManjak.StylePriority.UseTextAlignment = False
        Me.fldRazManjak.Text = "fldRazManjak"
        Me.fldRazManjak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldRazVisak
        '
        Me.fldRazVisak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldRazVisak.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldRazVisak.CanGrow = False
        Me.fldRazVisak.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_DODATNIOPIS")})
        Me.fldRazVisak.LocationFloat = New DevExpress.Utils.PointFloat(949.4167!, 0.0!)
        Me.fldRazVisak.Name = "fldRazVisak"
        Me.fldRazVisak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRazVisak.SizeF = New System.Drawing.SizeF(69.79169!, 14.0!)
        Me.fldRazVisak.StylePriority.UseBorderDashStyle = False
        Me.fldRazVisak.StylePriority.UseBorders = False
        Me.fldRazVisak.StylePriority.UseTextAlignment = False
        Me.fldRazVisak.Text = "fldRazVisak"
        Me.fldRazVisak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldRazNiv
        '
        Me.fldRazNiv.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldRazNiv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldRazNiv.CanGrow = False
        Me.fldRazNiv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ZAVISNI_NIV")})
        Me.fldRazNiv.LocationFloat = New DevExpress.Utils.PointFloat(879.6249!, 0.0!)
        Me.fldRazNiv.Name = "fldRazNiv"
        Me.fldRazNiv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRazNiv.SizeF = New System.Drawing.SizeF(69.79175!, 14.0!)
        Me.fldRazNiv.StylePriority.UseBorderDashStyle = False
        Me.fldRazNiv.StylePriority.UseBorders = False
        Me.fldRazNiv.StylePriority.UseTextAlignment = False
        Me.fldRazNiv.Text = "fldRazNiv"
        Me.fldRazNiv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldRazSaldo
        '
        Me.fldRazSaldo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldRazSaldo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldRazSaldo.CanGrow = False
        Me.fldRazSaldo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.fldRazSaldo.LocationFloat = New DevExpress.Utils.PointFloat(809.8333!, 0.0!)
        Me.fldRazSaldo.Name = "fldRazSaldo"
        Me.fldRazSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRazSaldo.SizeF = New System.Drawing.SizeF(69.79169!, 14.0!)
        Me.fldRazSaldo.StylePriority.UseBorderDashStyle = False
        Me.fldRazSaldo.StylePriority.UseBorders = False
        Me.fldRazSaldo.StylePriority.UseTextAlignment = False
        Me.fldRazSaldo.Text = "fldRazSaldo"
        Me.fldRazSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldRazStanje
        '
        Me.fldRazStanje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldRazStanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldRazStanje.CanGrow = False
        Me.fldRazStanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.fldRazStanje.LocationFloat = New DevExpress.Utils.PointFloat(740.0416!, 0.0!)
        Me.fldRazStanje.Name = "fldRazStanje"
        Me.fldRazStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRazStanje.SizeF = New System.Drawing.SizeF(69.79169!, 14.0!)
        Me.fldRazStanje.StylePriority.UseBorderDashStyle = False
        Me.fldRazStanje.StylePriority.UseBorders = False
        Me.fldRazStanje.StylePriority.UseTextAlignment = False
        Me.fldRazStanje.Text = "fldRazStanje"
        Me.fldRazStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldInvSaldo
        '
        Me.fldInvSaldo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldInvSaldo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldInvSaldo.CanGrow = False
        Me.fldInvSaldo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ROK")})
        Me.fldInvSaldo.LocationFloat = New DevExpress.Utils.PointFloat(670.2498!, 0.0!)
        Me.fldInvSaldo.Name = "fldInvSaldo"
        Me.fldInvSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldInvSaldo.SizeF = New System.Drawing.SizeF(69.79175!, 14.0!)
        Me.fldInvSaldo.StylePriority.UseBorderDashStyle = False
        Me.fldInvSaldo.StylePriority.UseBorders = False
        Me.fldInvSaldo.StylePriority.UseTextAlignment = False
        Me.fldInvSaldo.Text = "fldInvSaldo"
        Me.fldInvSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldInvCijena
        '
        Me.fldInvCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldInvCijena.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldInvCijena.CanGrow = False
        Me.fldInvCijena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_NC")})
        Me.fldInvCijena.LocationFloat = New DevExpress.Utils.PointFloat(600.4579!, 0.0!)
        Me.fldInvCijena.Name = "fldInvCijena"
        Me.fldInvCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldInvCijena.SizeF = New System.Drawing.SizeF(69.79181!, 14.0!)
        Me.fldInvCijena.StylePriority.UseBorderDashStyle = False
        Me.fldInvCijena.StylePriority.UseBorders = False
        Me.fldInvCijena.StylePriority.UseTextAlignment = False
        Me.fldInvCijena.Text = "fldInvCijena"
        Me.fldInvCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldInvStanje
        '
        Me.fldInvStanje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldInvStanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldInvStanje.CanGrow = False
        Me.fldInvStanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_GARANCIJA")})
        Me.fldInvStanje.LocationFloat = New DevExpress.Utils.PointFloat(530.6661!, 0.0!)
        Me.fldInvStanje.Name = "fldInvStanje"
        Me.fldInvStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldInvStanje.SizeF = New System.Drawing.SizeF(69.79175!, 14.0!)
        Me.fldInvStanje.StylePriority.UseBorderDashStyle = False
        Me.fldInvStanje.StylePriority.UseBorders = False
        Me.fldInvStanje.StylePriority.UseTextAlignment = False
        Me.fldInvStanje.Text = "fldInvStanje"
        Me.fldInvStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKnjigSaldo
        '
        Me.fldKnjigSaldo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKnjigSaldo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldKnjigSaldo.CanGrow = False
        Me.fldKnjigSaldo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_UDIOZAVODA")})
        Me.fldKnjigSaldo.LocationFloat = New DevExpress.Utils.PointFloat(460.8744!, 0.0!)
        Me.fldKnjigSaldo.Name = "fldKnjigSaldo"
        Me.fldKnjigSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKnjigSaldo.SizeF = New System.Drawing.SizeF(69.79172!, 14.0!)
        Me.fldKnjigSaldo.StylePriority.UseBorderDashStyle = False
        Me.fldKnjigSaldo.StylePriority.UseBorders = False
        Me.fldKnjigSaldo.StylePriority.UseTextAlignment = False
        Me.fldKnjigSaldo.Text = "fldKnjigSaldo"
        Me.fldKnjigSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKnjigCijena
        '
        Me.fldKnjigCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKnjigCijena.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldKnjigCijena.CanGrow = False
        Me.fldKnjigCijena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_FC")})
        Me.fldKnjigCijena.LocationFloat = New DevExpress.Utils.PointFloat(391.0828!, 0.0!)
        Me.fldKnjigCijena.Name = "fldKnjigCijena"
        Me.fldKnjigCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKnjigCijena.SizeF = New System.Drawing.SizeF(69.79166!, 14.0!)
        Me.fldKnjigCijena.StylePriority.UseBorderDashStyle = False
        Me.fldKnjigCijena.StylePriority.UseBorders = False
        Me.fldKnjigCijena.StylePriority.UseTextAlignment = False
        Me.fldKnjigCijena.Text = "fldKnjigCijena"
        Me.fldKnjigCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKnjigStanje
        '
        Me.fldKnjigStanje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKnjigStanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldKnjigStanje.CanGrow = False
        Me.fldKnjigStanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SERBR")})
        Me.fldKnjigStanje.LocationFloat = New DevExpress.Utils.PointFloat(321.2911!, 0.0!)
        Me.fldKnjigStanje.Name = "fldKnjigStanje"
        Me.fldKnjigStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKnjigStanje.SizeF = New System.Drawing.SizeF(69.79166!, 14.0!)
        Me.fldKnjigStanje.StylePriority.UseBorderDashStyle = False
        Me.fldKnjigStanje.StylePriority.UseBorders = False
        Me.fldKnjigStanje.StylePriority.UseTextAlignment = False
        Me.fldKnjigStanje.Text = "fldKnjigStanje"
        Me.fldKnjigStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(285.8744!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(35.41666!, 14.0!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(109.8744!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(176.0001!, 14.0!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(29.06249!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(80.8119!, 14.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RBR")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1.062489!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(28.0!, 14.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblNapomena, Me.txtSkladNaziv, Me.txtMojaFirma, Me.txtTitle, Me.txtSklad, Me.lblSkladiste, Me.txtDatDok, Me.lblDatum, Me.txtDok, Me.lblBroj})
        Me.ReportHeader.HeightF = 152.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtSkladNaziv
        '
        Me.txtSkladNaziv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSkladNaziv.LocationFloat = New DevExpress.Utils.PointFloat(139.6042!, 124.625!)
        Me.txtSkladNaziv.Name = "txtSkladNaziv"
        Me.txtSkladNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSkladNaziv.SizeF = New System.Drawing.SizeF(670.2291!, 18.0!)
        Me.txtSkladNaziv.StylePriority.UseFont = False
        Me.txtSkladNaziv.Text = "txtSkladNaziv"
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(1079.0!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.00424!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(1079.0!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UsePadding = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtTitle.WordWrap = False
        '
        'txtSklad
        '
        Me.txtSklad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSklad.LocationFloat = New DevExpress.Utils.PointFloat(101.0625!, 124.625!)
        Me.txtSklad.Name = "txtSklad"
        Me.txtSklad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSklad.SizeF = New System.Drawing.SizeF(38.54168!, 18.0!)
        Me.txtSklad.StylePriority.UseFont = False
        Me.txtSklad.Text = "txtSklad"
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSkladiste.LocationFloat = New DevExpress.Utils.PointFloat(1.062489!, 124.625!)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSkladiste.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblSkladiste.StylePriority.UseFont = False
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'txtDatDok
        '
        Me.txtDatDok.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDatDok.LocationFloat = New DevExpress.Utils.PointFloat(101.0625!, 106.625!)
        Me.txtDatDok.Name = "txtDatDok"
        Me.txtDatDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDatDok.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.txtDatDok.StylePriority.UseFont = False
        Me.txtDatDok.Text = "txtDatDok"
        '
        'lblDatum
        '
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(1.062489!, 106.625!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.Text = "lblDatum"
        '
        'txtDok
        '
        Me.txtDok.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDok.LocationFloat = New DevExpress.Utils.PointFloat(101.0625!, 88.62502!)
        Me.txtDok.Name = "txtDok"
        Me.txtDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDok.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.txtDok.StylePriority.UseFont = False
        Me.txtDok.Text = "txtDok"
        '
        'lblBroj
        '
        Me.lblBroj.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBroj.LocationFloat = New DevExpress.Utils.PointFloat(1.062489!, 88.62498!)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBroj.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblBroj.StylePriority.UseFont = False
        Me.lblBroj.Text = "lblBroj"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblManjak, Me.lblVisak, Me.lblNivelcija, Me.lblSaldo3, Me.lblStanje3, Me.lblRazlike, Me.lblStanje2, Me.lblCijena2, Me.lblSaldo2, Me.lblInventura, Me.lblSaldo, Me.lblCijena, Me.lblStanje, Me.lblKnjigovodstvo, Me.lblJM, Me.lblNaziv, Me.lblSifra, Me.lblRBR})
        Me.PageHeader.HeightF = 43.83334!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblManjak
        '
        Me.lblManjak.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblManjak.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblManjak.LocationFloat = New DevExpress.Utils.PointFloat(1019.209!, 17.79165!)
        Me.lblManjak.Name = "lblManjak"
        Me.lblManjak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblManjak.SizeF = New System.Drawing.SizeF(66.83197!, 26.04165!)
        Me.lblManjak.StylePriority.UseBorders = False
        Me.lblManjak.StylePriority.UseFont = False
        Me.lblManjak.StylePriority.UseTextAlignment = False
        Me.lblManjak.Text = "lblManjak"
        Me.lblManjak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVisak
        '
        Me.lblVisak.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVisak.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblVisak.LocationFloat = New DevExpress.Utils.PointFloat(949.4169!, 17.79169!)
        Me.lblVisak.Name = "lblVisak"
        Me.lblVisak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVisak.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblVisak.StylePriority.UseBorders = False
        Me.lblVisak.StylePriority.UseFont = False
        Me.lblVisak.StylePriority.UseTextAlignment = False
        Me.lblVisak.Text = "lblVisak"
        Me.lblVisak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNivelcija
        '
        Me.lblNivelcija.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNivelcija.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblNivelcija.LocationFloat = New DevExpress.Utils.PointFloat(879.6251!, 17.79169!)
        Me.lblNivelcija.Name = "lblNivelcija"
        Me.lblNivelcija.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNivelcija.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblNivelcija.StylePriority.UseBorders = False
        Me.lblNivelcija.StylePriority.UseFont = False
        Me.lblNivelcija.StylePriority.UseTextAlignment = False
        Me.lblNivelcija.Text = "lblNivelcija"
        Me.lblNivelcija.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSaldo3
        '
        Me.lblSaldo3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSaldo3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo3.LocationFloat = New DevExpress.Utils.PointFloat(809.8333!, 17.79165!)
        Me.lblSaldo3.Name = "lblSaldo3"
        Me.lblSaldo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo3.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblSaldo3.StylePriority.UseBorders = False
        Me.lblSaldo3.StylePriority.UseFont = False
        Me.lblSaldo3.StylePriority.UseTextAlignment = False
        Me.lblSaldo3.Text = "lblSaldo3"
        Me.lblSaldo3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStanje3
        '
        Me.lblStanje3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStanje3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblStanje3.LocationFloat = New DevExpress.Utils.PointFloat(740.0416!, 17.79165!)
        Me.lblStanje3.Name = "lblStanje3"
        Me.lblStanje3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje3.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblStanje3.StylePriority.UseBorders = False
        Me.lblStanje3.StylePriority.UseFont = False
        Me.lblStanje3.StylePriority.UseTextAlignment = False
        Me.lblStanje3.Text = "lblStanje3"
        Me.lblStanje3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRazlike
        '
        Me.lblRazlike.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRazlike.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblRazlike.LocationFloat = New DevExpress.Utils.PointFloat(740.041!, 0.0!)
        Me.lblRazlike.Name = "lblRazlike"
        Me.lblRazlike.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRazlike.SizeF = New System.Drawing.SizeF(346.0!, 17.79167!)
        Me.lblRazlike.StylePriority.UseBorders = False
        Me.lblRazlike.StylePriority.UseFont = False
        Me.lblRazlike.StylePriority.UseTextAlignment = False
        Me.lblRazlike.Text = "lblRazlike"
        Me.lblRazlike.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStanje2
        '
        Me.lblStanje2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStanje2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblStanje2.LocationFloat = New DevExpress.Utils.PointFloat(530.6663!, 17.79169!)
        Me.lblStanje2.Name = "lblStanje2"
        Me.lblStanje2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje2.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblStanje2.StylePriority.UseBorders = False
        Me.lblStanje2.StylePriority.UseFont = False
        Me.lblStanje2.StylePriority.UseTextAlignment = False
        Me.lblStanje2.Text = "lblStanje2"
        Me.lblStanje2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijena2
        '
        Me.lblCijena2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijena2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblCijena2.LocationFloat = New DevExpress.Utils.PointFloat(600.4579!, 17.79165!)
        Me.lblCijena2.Name = "lblCijena2"
        Me.lblCijena2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijena2.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblCijena2.StylePriority.UseBorders = False
        Me.lblCijena2.StylePriority.UseFont = False
        Me.lblCijena2.StylePriority.UseTextAlignment = False
        Me.lblCijena2.Text = "lblCijena2"
        Me.lblCijena2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSaldo2
        '
        Me.lblSaldo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSaldo2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo2.LocationFloat = New DevExpress.Utils.PointFloat(670.2497!, 17.79165!)
        Me.lblSaldo2.Name = "lblSaldo2"
        Me.lblSaldo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo2.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblSaldo2.StylePriority.UseBorders = False
        Me.lblSaldo2.StylePriority.UseFont = False
        Me.lblSaldo2.StylePriority.UseTextAlignment = False
        Me.lblSaldo2.Text = "lblSaldo2"
        Me.lblSaldo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblInventura
        '
        Me.lblInventura.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblInventura.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblInventura.LocationFloat = New DevExpress.Utils.PointFloat(530.6661!, 0.0!)
        Me.lblInventura.Name = "lblInventura"
        Me.lblInventura.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInventura.SizeF = New System.Drawing.SizeF(209.375!, 17.79167!)
        Me.lblInventura.StylePriority.UseBorders = False
        Me.lblInventura.StylePriority.UseFont = False
        Me.lblInventura.StylePriority.UseTextAlignment = False
        Me.lblInventura.Text = "lblInventura"
        Me.lblInventura.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSaldo
        '
        Me.lblSaldo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo.LocationFloat = New DevExpress.Utils.PointFloat(460.8745!, 17.79165!)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblSaldo.StylePriority.UseBorders = False
        Me.lblSaldo.StylePriority.UseFont = False
        Me.lblSaldo.StylePriority.UseTextAlignment = False
        Me.lblSaldo.Text = "lblSaldo"
        Me.lblSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijena
        '
        Me.lblCijena.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijena.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblCijena.LocationFloat = New DevExpress.Utils.PointFloat(391.0828!, 17.79165!)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijena.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblCijena.StylePriority.UseBorders = False
        Me.lblCijena.StylePriority.UseFont = False
        Me.lblCijena.StylePriority.UseTextAlignment = False
        Me.lblCijena.Text = "lblCijena"
        Me.lblCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStanje
        '
        Me.lblStanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStanje.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblStanje.LocationFloat = New DevExpress.Utils.PointFloat(321.2911!, 17.79169!)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje.SizeF = New System.Drawing.SizeF(69.79166!, 26.04165!)
        Me.lblStanje.StylePriority.UseBorders = False
        Me.lblStanje.StylePriority.UseFont = False
        Me.lblStanje.StylePriority.UseTextAlignment = False
        Me.lblStanje.Text = "lblStanje"
        Me.lblStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKnjigovodstvo
        '
        Me.lblKnjigovodstvo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKnjigovodstvo.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblKnjigovodstvo.LocationFloat = New DevExpress.Utils.PointFloat(321.2911!, 0.0!)
        Me.lblKnjigovodstvo.Name = "lblKnjigovodstvo"
        Me.lblKnjigovodstvo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKnjigovodstvo.SizeF = New System.Drawing.SizeF(209.375!, 17.79167!)
        Me.lblKnjigovodstvo.StylePriority.UseBorders = False
        Me.lblKnjigovodstvo.StylePriority.UseFont = False
        Me.lblKnjigovodstvo.StylePriority.UseTextAlignment = False
        Me.lblKnjigovodstvo.Text = "lblKnjigovodstvo"
        Me.lblKnjigovodstvo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJM
        '
        Me.lblJM.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(285.8744!, 0.0!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(35.41666!, 43.83334!)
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
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(109.8744!, 0.0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(176.0!, 43.83334!)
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
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(29.06249!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(80.8119!, 43.83334!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBR
        '
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(1.062489!, 0.0!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(28.0!, 43.83334!)
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "lblRBR"
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCopyRight, Me.XrPageInfo1, Me.txtUser})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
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
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(468.9999!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(120.0001!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(588.9999!, 6.357829E-05!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(497.0411!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel1, Me.lblSastavio, Me.XrLabel19, Me.XrLabel20, Me.XrLabel21, Me.XrLabel22, Me.XrLabel23})
        Me.ReportFooter.HeightF = 70.91667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(740.0416!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(69.79108!, 14.0!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel2.Summary = XrSummary1
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ZAVISNI_NIV")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(879.6249!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(69.79175!, 14.0!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel1.Summary = XrSummary2
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblSastavio
        '
        Me.lblSastavio.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblSastavio.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblSastavio.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblSastavio.LocationFloat = New DevExpress.Utils.PointFloat(841.9167!, 54.16667!)
        Me.lblSastavio.Name = "lblSastavio"
        Me.lblSastavio.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSastavio.SizeF = New System.Drawing.SizeF(244.1241!, 16.75!)
        Me.lblSastavio.StylePriority.UseBorderDashStyle = False
        Me.lblSastavio.StylePriority.UseBorders = False
        Me.lblSastavio.StylePriority.UseFont = False
        Me.lblSastavio.StylePriority.UseTextAlignment = False
        Me.lblSastavio.Text = "lblSastavio"
        Me.lblSastavio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_DOKTOR")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1019.209!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(66.83197!, 14.0!)
        Me.XrLabel19.StylePriority.UseBorderDashStyle = False
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel19.Summary = XrSummary3
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_DODATNIOPIS")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(949.4167!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(69.79193!, 14.0!)
        Me.XrLabel20.StylePriority.UseBorderDashStyle = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel20.Summary = XrSummary4
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel21
        '
        Me.XrLabel21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel21.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(809.8333!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(69.79169!, 14.0!)
        Me.XrLabel21.StylePriority.UseBorderDashStyle = False
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel21.Summary = XrSummary5
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel22
        '
        Me.XrLabel22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel22.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ROK")})
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(530.6664!, 0.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(209.3752!, 14.0!)
        Me.XrLabel22.StylePriority.UseBorderDashStyle = False
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel22.Summary = XrSummary6
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel23
        '
        Me.XrLabel23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_UDIOZAVODA")})
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(1.062489!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(529.6037!, 14.0!)
        Me.XrLabel23.StylePriority.UseBorderDashStyle = False
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel23.Summary = XrSummary7
        Me.XrLabel23.Text = "XrLabel23"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel26, Me.XrLabel27, Me.XrLabel28, Me.XrLabel29, Me.XrLabel24})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("AGP_NAZIV", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 36.45833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel25
        '
        Me.XrLabel25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_DOKTOR")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(1019.209!, 22.45833!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(66.83197!, 14.0!)
        Me.XrLabel25.StylePriority.UseBorderDashStyle = False
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel25.Summary = XrSummary8
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel26
        '
        Me.XrLabel26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_DODATNIOPIS")})
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(879.6249!, 22.45833!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(139.5833!, 14.0!)
        Me.XrLabel26.StylePriority.UseBorderDashStyle = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel26.Summary = XrSummary9
        Me.XrLabel26.Text = "XrLabel26"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel27
        '
        Me.XrLabel27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel27.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(740.0416!, 22.45833!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(139.5831!, 14.0!)
        Me.XrLabel27.StylePriority.UseBorderDashStyle = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel27.Summary = XrSummary10
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel28
        '
        Me.XrLabel28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ROK")})
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(530.6663!, 22.45833!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(209.3751!, 14.0!)
        Me.XrLabel28.StylePriority.UseBorderDashStyle = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel28.Summary = XrSummary11
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel29
        '
        Me.XrLabel29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel29.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_UDIOZAVODA")})
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(321.2911!, 22.45833!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(209.375!, 14.0!)
        Me.XrLabel29.StylePriority.UseBorderDashStyle = False
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel29.Summary = XrSummary12
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel24
        '
        Me.XrLabel24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.AGP_NAZIV")})
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(1.062489!, 22.45833!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(320.2286!, 14.0!)
        Me.XrLabel24.StylePriority.UseBorderDashStyle = False
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "XrLabel24"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNapomena
        '
        Me.lblNapomena.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNapomena.LocationFloat = New DevExpress.Utils.PointFloat(809.8333!, 79.25002!)
        Me.lblNapomena.Multiline = True
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNapomena.SizeF = New System.Drawing.SizeF(269.1667!, 63.37498!)
        Me.lblNapomena.StylePriority.UseFont = False
        Me.lblNapomena.Text = "lblNapomena"
        '
        'RMInventuraLReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter, Me.GroupHeader1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSklad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSkladiste As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRazManjak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRazVisak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRazNiv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRazSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRazStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldInvSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldInvCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldInvStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKnjigSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKnjigCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKnjigStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblManjak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVisak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNivelcija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRazlike As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijena2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInventura As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKnjigovodstvo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSkladNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSastavio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNapomena As DevExpress.XtraReports.UI.XRLabel
End Class
