<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildDinPlanReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrStavka = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.BuildRepDS1 = New LineWin.BuildRepDS()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrDani = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.xrRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLeft = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrMid = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrKraj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPocetak = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrStavka2 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.BuildRepDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrStavka2, Me.XrStavka})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrStavka
        '
        Me.XrStavka.BackColor = System.Drawing.Color.LightGray
        Me.XrStavka.CanGrow = False
        Me.XrStavka.ForeColor = System.Drawing.Color.Black
        Me.XrStavka.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 0.0!)
        Me.XrStavka.Name = "XrStavka"
        Me.XrStavka.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrStavka.SizeF = New System.Drawing.SizeF(69.20827!, 11.54167!)
        Me.XrStavka.StylePriority.UseBackColor = False
        Me.XrStavka.StylePriority.UseForeColor = False
        Me.XrStavka.StylePriority.UseTextAlignment = False
        Me.XrStavka.Text = "XrStavka"
        Me.XrStavka.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        'BuildRepDS1
        '
        Me.BuildRepDS1.DataSetName = "BuildRepDS"
        Me.BuildRepDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtTitle})
        Me.ReportHeader.HeightF = 49.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 10.00001!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(1069.0!, 29.37502!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine8, Me.XrDani, Me.XrLine9, Me.XrLine7, Me.XrLine6, Me.XrLine5, Me.XrLine4, Me.XrLine3, Me.xrRight, Me.xrLeft, Me.xrMid, Me.XrKraj, Me.XrPocetak, Me.XrLine1})
        Me.PageHeader.HeightF = 58.00001!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine8
        '
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(0.4999956!, 48.0!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(105.0!, 2.0!)
        '
        'XrDani
        '
        Me.XrDani.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrDani.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrDani.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 35.00001!)
        Me.XrDani.Name = "XrDani"
        Me.XrDani.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrDani.SizeF = New System.Drawing.SizeF(55.20837!, 23.0!)
        Me.XrDani.StylePriority.UseBorders = False
        Me.XrDani.StylePriority.UseFont = False
        Me.XrDani.StylePriority.UseTextAlignment = False
        Me.XrDani.Text = "XrDani"
        Me.XrDani.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine9
        '
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 48.0!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(105.0!, 2.0!)
        '
        'XrLine7
        '
        Me.XrLine7.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(1086.0!, 1.5625!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(2.0!, 32.29167!)
        '
        'XrLine6
        '
        Me.XrLine6.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(861.4583!, 30.0!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(2.0!, 7.812502!)
        '
        'XrLine5
        '
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(548.9583!, 30.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(2.0!, 7.812502!)
        '
        'XrLine4
        '
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 30.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2.0!, 21.95833!)
        '
        'XrLine3
        '
        Me.XrLine3.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 1.5625!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(2.0!, 46.4375!)
        '
        'xrRight
        '
        Me.xrRight.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xrRight.LocationFloat = New DevExpress.Utils.PointFloat(816.0!, 0.0!)
        Me.xrRight.Name = "xrRight"
        Me.xrRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrRight.SizeF = New System.Drawing.SizeF(91.66669!, 23.0!)
        Me.xrRight.StylePriority.UseBorders = False
        Me.xrRight.StylePriority.UseFont = False
        Me.xrRight.StylePriority.UseTextAlignment = False
        Me.xrRight.Text = "xrRight"
        Me.xrRight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'xrLeft
        '
        Me.xrLeft.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xrLeft.LocationFloat = New DevExpress.Utils.PointFloat(230.2083!, 0.0!)
        Me.xrLeft.Name = "xrLeft"
        Me.xrLeft.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrLeft.SizeF = New System.Drawing.SizeF(91.66669!, 23.0!)
        Me.xrLeft.StylePriority.UseBorders = False
        Me.xrLeft.StylePriority.UseFont = False
        Me.xrLeft.StylePriority.UseTextAlignment = False
        Me.xrLeft.Text = "xrLeft"
        Me.xrLeft.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'xrMid
        '
        Me.xrMid.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrMid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xrMid.LocationFloat = New DevExpress.Utils.PointFloat(504.0!, 0.0!)
        Me.xrMid.Name = "xrMid"
        Me.xrMid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrMid.SizeF = New System.Drawing.SizeF(91.66669!, 23.0!)
        Me.xrMid.StylePriority.UseBorders = False
        Me.xrMid.StylePriority.UseFont = False
        Me.xrMid.StylePriority.UseTextAlignment = False
        Me.xrMid.Text = "xrMid"
        Me.xrMid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrKraj
        '
        Me.XrKraj.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrKraj.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrKraj.LocationFloat = New DevExpress.Utils.PointFloat(992.3333!, 0.0!)
        Me.XrKraj.Name = "XrKraj"
        Me.XrKraj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrKraj.SizeF = New System.Drawing.SizeF(91.66669!, 23.0!)
        Me.XrKraj.StylePriority.UseBorders = False
        Me.XrKraj.StylePriority.UseFont = False
        Me.XrKraj.StylePriority.UseTextAlignment = False
        Me.XrKraj.Text = "XrKraj"
        Me.XrKraj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrPocetak
        '
        Me.XrPocetak.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPocetak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrPocetak.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 0.0!)
        Me.XrPocetak.Name = "XrPocetak"
        Me.XrPocetak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPocetak.SizeF = New System.Drawing.SizeF(86.45837!, 23.0!)
        Me.XrPocetak.StylePriority.UseBorders = False
        Me.XrPocetak.StylePriority.UseFont = False
        Me.XrPocetak.StylePriority.UseTextAlignment = False
        Me.XrPocetak.Text = "XrPocetak"
        Me.XrPocetak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 26.04167!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1080.0!, 2.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.txtCopyRight, Me.XrPageInfo1, Me.txtUser})
        Me.PageFooter.HeightF = 28.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1089.0!, 2.0!)
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.000014!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 22.49997!)
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(498.9583!, 2.000014!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(788.4996!, 2.000014!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.5002!, 22.49997!)
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrStavka2
        '
        Me.XrStavka2.CanGrow = False
        Me.XrStavka2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DinPlan.MyOpis")})
        Me.XrStavka2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrStavka2.Name = "XrStavka2"
        Me.XrStavka2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrStavka2.SizeF = New System.Drawing.SizeF(100.0!, 11.54!)
        Me.XrStavka2.Text = "XrStavka2"
        '
        'BuildDinPlanReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "DinPlan"
        Me.DataSource = Me.BuildRepDS1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "10.1"
        CType(Me.BuildRepDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents BuildRepDS1 As LineWin.BuildRepDS
    Friend WithEvents XrStavka As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrKraj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPocetak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xrRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrLeft As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrMid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrDani As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrStavka2 As DevExpress.XtraReports.UI.XRLabel
End Class
