<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMFaktureOtplatniReport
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtPrimalac = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPartner = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPartner = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblPlaceno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRata = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.txtKlijent = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtOvlastena = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRazlika = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.PLACENO", "{0:n2}")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(405.0221!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(162.5!, 16.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.RATA", "{0:n2}")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(165.4385!, 16.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.DATUM", "{0:dd.MM.yyyy.}")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(139.5833!, 16.0!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.RBR")})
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtPrimalac, Me.txtMPV, Me.txtPDV, Me.txtVPV, Me.txtPartner, Me.txtDatDok, Me.txtDok, Me.lblMPV, Me.lblVPV, Me.lblPDV, Me.lblPartner, Me.lblDatDok, Me.lblDok, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 217.7083!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtPrimalac
        '
        Me.txtPrimalac.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtPrimalac.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPrimalac.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtPrimalac.LocationFloat = New DevExpress.Utils.PointFloat(479.7084!, 120.2386!)
        Me.txtPrimalac.Name = "txtPrimalac"
        Me.txtPrimalac.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 4, 4, 100.0!)
        Me.txtPrimalac.SizeF = New System.Drawing.SizeF(257.2916!, 83.66671!)
        Me.txtPrimalac.StylePriority.UseBorderDashStyle = False
        Me.txtPrimalac.StylePriority.UseBorders = False
        Me.txtPrimalac.StylePriority.UseFont = False
        Me.txtPrimalac.StylePriority.UsePadding = False
        Me.txtPrimalac.StylePriority.UseTextAlignment = False
        Me.txtPrimalac.Text = "txtPrimalac"
        Me.txtPrimalac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtMPV
        '
        Me.txtMPV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtMPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtMPV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtMPV.LocationFloat = New DevExpress.Utils.PointFloat(157.2917!, 182.9886!)
        Me.txtMPV.Name = "txtMPV"
        Me.txtMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMPV.SizeF = New System.Drawing.SizeF(322.4167!, 20.91669!)
        Me.txtMPV.StylePriority.UseBorderDashStyle = False
        Me.txtMPV.StylePriority.UseBorders = False
        Me.txtMPV.StylePriority.UseFont = False
        Me.txtMPV.StylePriority.UseTextAlignment = False
        Me.txtMPV.Text = "txtMPV"
        Me.txtMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtPDV
        '
        Me.txtPDV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtPDV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtPDV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtPDV.LocationFloat = New DevExpress.Utils.PointFloat(157.2917!, 162.0719!)
        Me.txtPDV.Name = "txtPDV"
        Me.txtPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPDV.SizeF = New System.Drawing.SizeF(322.4167!, 20.91667!)
        Me.txtPDV.StylePriority.UseBorderDashStyle = False
        Me.txtPDV.StylePriority.UseBorders = False
        Me.txtPDV.StylePriority.UseFont = False
        Me.txtPDV.StylePriority.UseTextAlignment = False
        Me.txtPDV.Text = "txtPDV"
        Me.txtPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtVPV
        '
        Me.txtVPV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtVPV.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtVPV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtVPV.LocationFloat = New DevExpress.Utils.PointFloat(157.2917!, 141.1552!)
        Me.txtVPV.Name = "txtVPV"
        Me.txtVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtVPV.SizeF = New System.Drawing.SizeF(322.4167!, 20.91667!)
        Me.txtVPV.StylePriority.UseBorderDashStyle = False
        Me.txtVPV.StylePriority.UseBorders = False
        Me.txtVPV.StylePriority.UseFont = False
        Me.txtVPV.StylePriority.UseTextAlignment = False
        Me.txtVPV.Text = "txtVPV"
        Me.txtVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtPartner
        '
        Me.txtPartner.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtPartner.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtPartner.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtPartner.LocationFloat = New DevExpress.Utils.PointFloat(157.2917!, 120.2386!)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPartner.SizeF = New System.Drawing.SizeF(322.4167!, 20.91668!)
        Me.txtPartner.StylePriority.UseBorderDashStyle = False
        Me.txtPartner.StylePriority.UseBorders = False
        Me.txtPartner.StylePriority.UseFont = False
        Me.txtPartner.StylePriority.UseTextAlignment = False
        Me.txtPartner.Text = "txtPartner"
        Me.txtPartner.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtDatDok
        '
        Me.txtDatDok.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtDatDok.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtDatDok.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDatDok.LocationFloat = New DevExpress.Utils.PointFloat(157.2917!, 99.32188!)
        Me.txtDatDok.Name = "txtDatDok"
        Me.txtDatDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDatDok.SizeF = New System.Drawing.SizeF(579.7083!, 20.91667!)
        Me.txtDatDok.StylePriority.UseBorderDashStyle = False
        Me.txtDatDok.StylePriority.UseBorders = False
        Me.txtDatDok.StylePriority.UseFont = False
        Me.txtDatDok.StylePriority.UseTextAlignment = False
        Me.txtDatDok.Text = "txtDatDok"
        Me.txtDatDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtDok
        '
        Me.txtDok.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtDok.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtDok.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDok.LocationFloat = New DevExpress.Utils.PointFloat(157.2917!, 78.40522!)
        Me.txtDok.Name = "txtDok"
        Me.txtDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDok.SizeF = New System.Drawing.SizeF(579.7083!, 20.91667!)
        Me.txtDok.StylePriority.UseBorderDashStyle = False
        Me.txtDok.StylePriority.UseBorders = False
        Me.txtDok.StylePriority.UseFont = False
        Me.txtDok.StylePriority.UseTextAlignment = False
        Me.txtDok.Text = "txtDok"
        Me.txtDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMPV
        '
        Me.lblMPV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMPV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPV.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 182.9886!)
        Me.lblMPV.Name = "lblMPV"
        Me.lblMPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMPV.SizeF = New System.Drawing.SizeF(157.2917!, 20.91667!)
        Me.lblMPV.StylePriority.UseBorders = False
        Me.lblMPV.StylePriority.UseFont = False
        Me.lblMPV.StylePriority.UseTextAlignment = False
        Me.lblMPV.Text = "lblMPV"
        Me.lblMPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblVPV
        '
        Me.lblVPV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblVPV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVPV.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 141.1553!)
        Me.lblVPV.Name = "lblVPV"
        Me.lblVPV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVPV.SizeF = New System.Drawing.SizeF(157.2917!, 20.91667!)
        Me.lblVPV.StylePriority.UseBorders = False
        Me.lblVPV.StylePriority.UseFont = False
        Me.lblVPV.StylePriority.UseTextAlignment = False
        Me.lblVPV.Text = "lblVPV"
        Me.lblVPV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPDV
        '
        Me.lblPDV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPDV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPDV.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 162.0719!)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDV.SizeF = New System.Drawing.SizeF(157.2917!, 20.91667!)
        Me.lblPDV.StylePriority.UseBorders = False
        Me.lblPDV.StylePriority.UseFont = False
        Me.lblPDV.StylePriority.UseTextAlignment = False
        Me.lblPDV.Text = "lblPDV"
        Me.lblPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPartner
        '
        Me.lblPartner.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPartner.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPartner.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 120.2386!)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPartner.SizeF = New System.Drawing.SizeF(157.2917!, 20.91667!)
        Me.lblPartner.StylePriority.UseBorders = False
        Me.lblPartner.StylePriority.UseFont = False
        Me.lblPartner.StylePriority.UseTextAlignment = False
        Me.lblPartner.Text = "lblPartner"
        Me.lblPartner.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDatDok
        '
        Me.lblDatDok.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDatDok.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatDok.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 99.32191!)
        Me.lblDatDok.Name = "lblDatDok"
        Me.lblDatDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatDok.SizeF = New System.Drawing.SizeF(157.2917!, 20.91667!)
        Me.lblDatDok.StylePriority.UseBorders = False
        Me.lblDatDok.StylePriority.UseFont = False
        Me.lblDatDok.StylePriority.UseTextAlignment = False
        Me.lblDatDok.Text = "lblDatDok"
        Me.lblDatDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDok
        '
        Me.lblDok.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDok.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDok.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 78.40522!)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDok.SizeF = New System.Drawing.SizeF(157.2917!, 20.91667!)
        Me.lblDok.StylePriority.UseBorders = False
        Me.lblDok.StylePriority.UseFont = False
        Me.lblDok.StylePriority.UseTextAlignment = False
        Me.lblDok.Text = "lblDok"
        Me.lblDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 19.45539!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(736.9999!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(737.0!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRazlika, Me.lblPlaceno, Me.lblRata, Me.lblDatum, Me.lblRBr})
        Me.PageHeader.HeightF = 51.125!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblPlaceno
        '
        Me.lblPlaceno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPlaceno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPlaceno.LocationFloat = New DevExpress.Utils.PointFloat(405.0219!, 0.0!)
        Me.lblPlaceno.Name = "lblPlaceno"
        Me.lblPlaceno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlaceno.SizeF = New System.Drawing.SizeF(162.5001!, 51.125!)
        Me.lblPlaceno.StylePriority.UseBorders = False
        Me.lblPlaceno.StylePriority.UseFont = False
        Me.lblPlaceno.StylePriority.UseTextAlignment = False
        Me.lblPlaceno.Text = "lblPlaceno"
        Me.lblPlaceno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRata
        '
        Me.lblRata.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRata.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRata.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 0.0!)
        Me.lblRata.Name = "lblRata"
        Me.lblRata.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRata.SizeF = New System.Drawing.SizeF(165.4385!, 51.125!)
        Me.lblRata.StylePriority.UseBorders = False
        Me.lblRata.StylePriority.UseFont = False
        Me.lblRata.StylePriority.UseTextAlignment = False
        Me.lblRata.Text = "lblRata"
        Me.lblRata.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDatum
        '
        Me.lblDatum.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(139.5833!, 51.125!)
        Me.lblDatum.StylePriority.UseBorders = False
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBr
        '
        Me.lblRBr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBr.SizeF = New System.Drawing.SizeF(99.99999!, 51.125!)
        Me.lblRBr.StylePriority.UseBorders = False
        Me.lblRBr.StylePriority.UseFont = False
        Me.lblRBr.StylePriority.UseTextAlignment = False
        Me.lblRBr.Text = "lblRBr"
        Me.lblRBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCopyRight, Me.XrPageInfo1, Me.txtUser})
        Me.PageFooter.HeightF = 17.29164!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(323.9583!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(323.9583!, 6.357829E-05!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(81.06351!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(405.0219!, 6.357829E-05!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(340.9781!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.txtKlijent, Me.txtOvlastena, Me.XrLabel5, Me.XrLabel6})
        Me.ReportFooter.HeightF = 106.3333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtKlijent
        '
        Me.txtKlijent.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtKlijent.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtKlijent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.txtKlijent.LocationFloat = New DevExpress.Utils.PointFloat(464.5833!, 85.41666!)
        Me.txtKlijent.Name = "txtKlijent"
        Me.txtKlijent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtKlijent.SizeF = New System.Drawing.SizeF(215.625!, 20.91667!)
        Me.txtKlijent.StylePriority.UseBorderDashStyle = False
        Me.txtKlijent.StylePriority.UseBorders = False
        Me.txtKlijent.StylePriority.UseFont = False
        Me.txtKlijent.StylePriority.UseTextAlignment = False
        Me.txtKlijent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtOvlastena
        '
        Me.txtOvlastena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtOvlastena.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtOvlastena.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.txtOvlastena.LocationFloat = New DevExpress.Utils.PointFloat(60.41667!, 85.41666!)
        Me.txtOvlastena.Name = "txtOvlastena"
        Me.txtOvlastena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtOvlastena.SizeF = New System.Drawing.SizeF(215.625!, 20.91667!)
        Me.txtOvlastena.StylePriority.UseBorderDashStyle = False
        Me.txtOvlastena.StylePriority.UseBorders = False
        Me.txtOvlastena.StylePriority.UseFont = False
        Me.txtOvlastena.StylePriority.UseTextAlignment = False
        Me.txtOvlastena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.RATA")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(165.4385!, 16.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel5.Summary = XrSummary5
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.PLACENO")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(405.0221!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(162.5!, 16.0!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel6.Summary = XrSummary6
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblRazlika
        '
        Me.lblRazlika.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRazlika.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRazlika.LocationFloat = New DevExpress.Utils.PointFloat(567.522!, 0.0!)
        Me.lblRazlika.Name = "lblRazlika"
        Me.lblRazlika.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRazlika.SizeF = New System.Drawing.SizeF(169.478!, 51.125!)
        Me.lblRazlika.StylePriority.UseBorders = False
        Me.lblRazlika.StylePriority.UseFont = False
        Me.lblRazlika.StylePriority.UseTextAlignment = False
        Me.lblRazlika.Text = "lblRazlika"
        Me.lblRazlika.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.RAZLIKA", "{0:n2}")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(567.522!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(169.478!, 16.0!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "FaktureOtplatni_DT.RAZLIKA")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(567.522!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(169.478!, 16.0!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel8.Summary = XrSummary7
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'RMFaktureOtplatniReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.DataMember = "FaktureOtplatni_DT"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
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
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlaceno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRata As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPartner As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPDV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPartner As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPDV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtVPV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKlijent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtOvlastena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPrimalac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRazlika As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
End Class
