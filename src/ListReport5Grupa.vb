' Builds a grouped A4 list report whose layout comes from the DevExpress designer code and whose
' data comes from a web service picked in the constructor. The constructor must call
' InitializeComponent first, because every later step edits the controls it creates. It then loads
' one table through CloudGK or CloudHotel and sets the titles and column captions. It can hide
' amount columns, calls FixedResursi for the footer texts, filters rows by account when Vrsta is 6
' to 10, and finally rebinds the report to the resulting table. The bands print column captions
' per page, one detail line per row, a GRUPA header with per-group summaries of F3 to F5, and a
' report footer with report-wide summaries.
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
''' <summary>
''' A4 list report bound to DTFields5Group rows. F1 and F2 are text columns, F3 to F5 are n2
''' amounts, and GRUPA drives grouping, so any table bound here must provide these columns.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ListReport5Grupa
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only for an explicit Dispose (disposing True), and only when the designer container
        ' exists. The base call on the next line runs either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.fldF5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldF4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldF3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldf2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblF5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.SumFldF5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SumFldF4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SumFldF3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.SumGFldF5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SumGFldF4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SumGFldF3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.fldF5, Me.fldF4, Me.fldF3, Me.fldf2, Me.XrLabel2})
        Me.Detail.HeightF = 16.75667!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'fldF5
        '
        Me.fldF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F5", "{0:n2}")})
        Me.fldF5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldF5.LocationFloat = New DevExpress.Utils.PointFloat(612.5!, 2.09!)
        Me.fldF5.Name = "fldF5"
        Me.fldF5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldF5.SizeF = New System.Drawing.SizeF(130.2084!, 14.66666!)
        Me.fldF5.StylePriority.UseFont = False
        Me.fldF5.StylePriority.UseTextAlignment = False
        Me.fldF5.Text = "fldF5"
        Me.fldF5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldF4
        '
        Me.fldF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F4", "{0:n2}")})
        Me.fldF4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldF4.LocationFloat = New DevExpress.Utils.PointFloat(482.2917!, 2.09!)
        Me.fldF4.Name = "fldF4"
        Me.fldF4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldF4.SizeF = New System.Drawing.SizeF(130.2083!, 14.66667!)
        Me.fldF4.StylePriority.UseFont = False
        Me.fldF4.StylePriority.UseTextAlignment = False
        Me.fldF4.Text = "fldF4"
        Me.fldF4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldF3
        '
        Me.fldF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F3", "{0:n2}")})
        Me.fldF3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldF3.LocationFloat = New DevExpress.Utils.PointFloat(352.0833!, 2.09!)
        Me.fldF3.Name = "fldF3"
        Me.fldF3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldF3.SizeF = New System.Drawing.SizeF(130.2083!, 14.66667!)
        Me.fldF3.StylePriority.UseFont = False
        Me.fldF3.StylePriority.UseTextAlignment = False
        Me.fldF3.Text = "fldF3"
        Me.fldF3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldf2
        '
        Me.fldf2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F2")})
        Me.fldf2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldf2.LocationFloat = New DevExpress.Utils.PointFloat(123.9583!, 2.09!)
        Me.fldf2.Name = "fldf2"
        Me.fldf2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldf2.SizeF = New System.Drawing.SizeF(228.125!, 14.66667!)
        Me.fldf2.StylePriority.UseFont = False
        Me.fldf2.Text = "fldf2"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F1")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.09!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(123.9583!, 14.66667!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 123.9583!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtSubTitle
        '
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.62497!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(747.0!, 25.45832!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.875!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(747.0!, 32.74998!)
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
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(744.9999!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.lblF5, Me.lblF4, Me.lblF3, Me.lblF2, Me.lblF1, Me.XrLine1})
        Me.PageHeader.HeightF = 34.16665!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.08332!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'lblF5
        '
        Me.lblF5.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblF5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblF5.LocationFloat = New DevExpress.Utils.PointFloat(612.5!, 2.083333!)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF5.SizeF = New System.Drawing.SizeF(132.4999!, 29.99999!)
        Me.lblF5.StylePriority.UseBorders = False
        Me.lblF5.StylePriority.UseFont = False
        Me.lblF5.StylePriority.UseTextAlignment = False
        Me.lblF5.Text = "lblF5"
        Me.lblF5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblF4
        '
        Me.lblF4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblF4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblF4.LocationFloat = New DevExpress.Utils.PointFloat(482.2917!, 2.083333!)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF4.SizeF = New System.Drawing.SizeF(130.2083!, 29.99999!)
        Me.lblF4.StylePriority.UseBorders = False
        Me.lblF4.StylePriority.UseFont = False
        Me.lblF4.StylePriority.UseTextAlignment = False
        Me.lblF4.Text = "lblF4"
        Me.lblF4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblF3
        '
        Me.lblF3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblF3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblF3.LocationFloat = New DevExpress.Utils.PointFloat(352.0833!, 2.083333!)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF3.SizeF = New System.Drawing.SizeF(130.2083!, 29.99999!)
        Me.lblF3.StylePriority.UseBorders = False
        Me.lblF3.StylePriority.UseFont = False
        Me.lblF3.StylePriority.UseTextAlignment = False
        Me.lblF3.Text = "lblF3"
        Me.lblF3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblF2
        '
        Me.lblF2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblF2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblF2.LocationFloat = New DevExpress.Utils.PointFloat(123.9583!, 2.083333!)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF2.SizeF = New System.Drawing.SizeF(228.125!, 29.99999!)
        Me.lblF2.StylePriority.UseBorders = False
        Me.lblF2.StylePriority.UseFont = False
        Me.lblF2.StylePriority.UseTextAlignment = False
        Me.lblF2.Text = "lblF2"
        Me.lblF2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblF1
        '
        Me.lblF1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblF1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF1.SizeF = New System.Drawing.SizeF(123.9583!, 29.99999!)
        Me.lblF1.StylePriority.UseFont = False
        Me.lblF1.StylePriority.UseTextAlignment = False
        Me.lblF1.Text = "lblF1"
        Me.lblF1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'DS_Reports1
        '
        Me.DS_Reports1.DataSetName = "DS_Reports"
        Me.DS_Reports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight, Me.XrLine4})
        Me.PageFooter.HeightF = 19.3749!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(328.8748!, 2.083333!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 15.70833!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(444.4998!, 2.083333!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.5001!, 17.29157!)
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.0!, 15.70832!)
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10, Me.XrLine5, Me.SumFldF5, Me.SumFldF4, Me.SumFldF3})
        Me.ReportFooter.HeightF = 17.70833!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(123.9583!, 14.66667!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "TOTAL"
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'SumFldF5
        '
        Me.SumFldF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F5")})
        Me.SumFldF5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SumFldF5.LocationFloat = New DevExpress.Utils.PointFloat(612.5!, 2.083333!)
        Me.SumFldF5.Name = "SumFldF5"
        Me.SumFldF5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SumFldF5.SizeF = New System.Drawing.SizeF(130.2084!, 14.66666!)
        Me.SumFldF5.StylePriority.UseFont = False
        Me.SumFldF5.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SumFldF5.Summary = XrSummary1
        Me.SumFldF5.Text = "XrLabel6"
        Me.SumFldF5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'SumFldF4
        '
        Me.SumFldF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F4")})
        Me.SumFldF4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SumFldF4.LocationFloat = New DevExpress.Utils.PointFloat(482.2917!, 2.083333!)
        Me.SumFldF4.Name = "SumFldF4"
        Me.SumFldF4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SumFldF4.SizeF = New System.Drawing.SizeF(130.2083!, 14.66667!)
        Me.SumFldF4.StylePriority.UseFont = False
        Me.SumFldF4.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SumFldF4.Summary = XrSummary2
        Me.SumFldF4.Text = "XrLabel5"
        Me.SumFldF4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'SumFldF3
        '
        Me.SumFldF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F3")})
        Me.SumFldF3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SumFldF3.LocationFloat = New DevExpress.Utils.PointFloat(352.0833!, 2.083333!)
        Me.SumFldF3.Name = "SumFldF3"
        Me.SumFldF3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SumFldF3.SizeF = New System.Drawing.SizeF(130.2083!, 14.66667!)
        Me.SumFldF3.StylePriority.UseFont = False
        Me.SumFldF3.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.SumFldF3.Summary = XrSummary3
        Me.SumFldF3.Text = "XrLabel4"
        Me.SumFldF3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.SumGFldF5, Me.SumGFldF4, Me.SumGFldF3, Me.XrLine6, Me.XrLabel11})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 25.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'SumGFldF5
        '
        Me.SumGFldF5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F5")})
        Me.SumGFldF5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SumGFldF5.LocationFloat = New DevExpress.Utils.PointFloat(612.5!, 10.00001!)
        Me.SumGFldF5.Name = "SumGFldF5"
        Me.SumGFldF5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SumGFldF5.SizeF = New System.Drawing.SizeF(130.2084!, 14.66666!)
        Me.SumGFldF5.StylePriority.UseFont = False
        Me.SumGFldF5.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SumGFldF5.Summary = XrSummary4
        Me.SumGFldF5.Text = "XrLabel6"
        Me.SumGFldF5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'SumGFldF4
        '
        Me.SumGFldF4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F4")})
        Me.SumGFldF4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SumGFldF4.LocationFloat = New DevExpress.Utils.PointFloat(482.2917!, 10.00001!)
        Me.SumGFldF4.Name = "SumGFldF4"
        Me.SumGFldF4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SumGFldF4.SizeF = New System.Drawing.SizeF(130.2083!, 14.66667!)
        Me.SumGFldF4.StylePriority.UseFont = False
        Me.SumGFldF4.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SumGFldF4.Summary = XrSummary5
        Me.SumGFldF4.Text = "XrLabel5"
        Me.SumGFldF4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'SumGFldF3
        '
        Me.SumGFldF3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.F3")})
        Me.SumGFldF3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SumGFldF3.LocationFloat = New DevExpress.Utils.PointFloat(352.0834!, 10.00001!)
        Me.SumGFldF3.Name = "SumGFldF3"
        Me.SumGFldF3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SumGFldF3.SizeF = New System.Drawing.SizeF(130.2083!, 14.66667!)
        Me.SumGFldF3.StylePriority.UseFont = False
        Me.SumGFldF3.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.SumGFldF3.Summary = XrSummary6
        Me.SumGFldF3.Text = "XrLabel4"
        Me.SumGFldF3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine6
        '
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 7.916673!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTFields5Group.GRUPA")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(352.0833!, 14.66667!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "XrLabel11"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.HeightF = 3.125!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ListReport5Grupa
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataMember = "DTFields5Group"
        Me.DataSource = Me.DS_Reports1
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Detail columns sit at x 0 (F1), 123.96 (F2), 352.08 (F3), 482.29 (F4) and 612.5 (F5), and
    ''' each amount column is 130.21 wide. F5 therefore ends near 742.7, inside the 747 printable
    ''' width (827 page width minus two 40 margins).
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    ''' <summary>
    ''' CanGrow and WordWrap are off, so a long firm name is clipped to one line instead of pushing
    ''' down the title.
    ''' </summary>
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldF5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldF4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldF3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldf2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    ''' <summary>
    ''' Designer dataset that the report is bound to until the constructor swaps in the loaded
    ''' table; the early exits leave it in place.
    ''' </summary>
    Friend WithEvents DS_Reports1 As LineWin.DS_Reports
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' The caption labels share x positions with the detail fields below them; the constructor
    ''' replaces their designer texts.
    ''' </summary>
    Friend WithEvents lblF5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' Report footer summaries of F3 to F5 with Running set to Report, so they cover every bound
    ''' row and use n2 format.
    ''' </summary>
    Friend WithEvents SumFldF5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SumFldF4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SumFldF3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    ''' <summary>
    ''' Group header summaries of F3 to F5 with Running set to Group, so each restarts for every
    ''' GRUPA value and prints above that group's rows.
    ''' </summary>
    Friend WithEvents SumGFldF5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SumGFldF4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SumGFldF3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' Prints the GRUPA value for the group; GroupHeader1 groups on GRUPA in ascending order.
    ''' </summary>
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' Empty 3.125-high band whose only job is to carry the optional page break between groups.
    ''' </summary>
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand

#Region " LR "
    ''' <summary>
    ''' ReportName picks the data source and Vrsta picks the variant. Opis is the subtitle, and for
    ''' Vrsta 6 to 10 it is also the account filter. DoDatuma is read only by the hotel report.
    ''' </summary>
    Public Sub New(ByVal ReportName As String,
                   ByVal Vrsta As Short,
                   ByVal Datum As Date,
                   ByVal Opis As String,
                   Optional ByVal DoDatuma As Date = #12:00:00 AM#,
                   Optional ByVal bSvakaStranicaPosebno As Boolean = False,
                   Optional ByVal bBezIznosa As Boolean = False)
        ' U sub New se nalazi pocetnik kontrole za okvir.
        InitializeComponent()

        ' If loading fails, the report stays bound to the designer dataset and the error text is
        ' shown as its title.
        Dim DT_Podaci As New DataTable
        ' nCount, I, Test1 and Test2 serve the Vrsta 6 mask loop, and Pogodak serves the prefix
        ' loops of Vrsta 7 to 10. The filters are chosen by Vrsta alone, whatever ReportName is.
        ' An unmatched ReportName leaves DT_Podaci empty, so nCount is -1 and no loop body runs.
        Dim nCount As Integer
        Dim I As Integer
        Dim Test1, Test2 As String
        Test1 = "" : Test2 = ""

        Dim Pogodak As String = String.Empty
        Dim IzvorOznaka As String = ""

        ' *) Reportovi svi begin

        Select Case ReportName
            ' Both service branches follow one pattern. Each creates a client, takes credentials
            ' from gAutoLoginKorisnik and gAutoLoginPassword, and points the endpoint at
            ' Get_BL_Service_URI. It then calls, closes on success and aborts in the catch, since
            ' a WCF channel that has faulted throws on Close.
            Case "StalnaListe"
                Dim CloudGK As New CloudGK.CloudGKClient
                CloudGK.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                CloudGK.ClientCredentials.UserName.Password = gAutoLoginPassword
                CloudGK.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
                Try
                    ' Only the first table of the returned DataSet is used. A result with no
                    ' tables throws here, and its message becomes the title.
                    DT_Podaci = CloudGK.Stalna_Izvjestaj5Polja(gFirmaGUID, Vrsta, Datum, IzvorOznaka).Tables(0)
                    CloudGK.Close()

                    ' A non-empty IzvorOznaka after the call replaces the title. The constructor
                    ' then returns before binding data, so the report prints no rows.
                    If IzvorOznaka <> "" Then
                        txtTitle.Text = IzvorOznaka
                        ' Leaving here also skips bSvakaStranicaPosebno and the Vrsta filters.
                        Exit Sub
                    End If
                Catch ex As Exception
                    ' FixedResursi is skipped on this path, so the footer keeps its designer
                    ' texts.
                    CloudGK.Abort()
                    txtTitle.Text = ex.Message
                    Exit Sub
                End Try
                ' Vrsta outside 0 to 14 matches no case, so the title and subtitle keep the
                ' designer texts "txtTitle" and "txtSubTitle". Every matched case starts the title
                ' with LR(102).
                Select Case Vrsta
                    Case 0 'Sve
                        txtTitle.Text = LR(102) + " - " + LR(746)
                        txtSubTitle.Text = LR(104) + ":" + FormatDateTime(Datum, DateFormat.ShortDate)
                    Case 1 'Sve po programu
                        txtTitle.Text = LR(102) + " - " + LR(950)
                        txtSubTitle.Text = LR(104) + ":" + FormatDateTime(Datum, DateFormat.ShortDate)
                    ' Cases 2 to 5 and 6 to 10 carry no date in the subtitle.
                    Case 2 'Chek liste
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = LR(919)
                    Case 3 ' Slobodna prodaja
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = LR(1768)
                    Case 4 'BAR /Kuhinja
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = LR(950) + "/" + LR(100)
                    Case 5 'Kuhinja /BAR
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = LR(100) + "/" + LR(950)
                    Case 6 'Konto - 5 mjesta
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = Opis
                    Case 7 'Nabavni konto - 5 mjesta
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = Opis
                    Case 8 'Konto AM - 5 mjesta
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = Opis
                    Case 9 'Konto Isp - 5 mjesta
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = Opis
                    Case 10 'Konto Rasc - 5 mjesta
                        txtTitle.Text = LR(102)
                        txtSubTitle.Text = Opis
                    Case 11 'Prijemi U Maloprodaju
                        txtTitle.Text = LR(102) + " - " + LR(145) + " " + LR(47)
                        txtSubTitle.Text = LR(104) + ":" + FormatDateTime(Datum, DateFormat.ShortDate)
                    Case 12  'Korisnicki računi i uplate
                        txtTitle.Text = LR(102) + " - " + LR(1003) + "/" + LR(66)
                        txtSubTitle.Text = LR(104) + ":" + FormatDateTime(Datum, DateFormat.ShortDate)
                    Case 13  'Uplate i korisnicki računi
                        txtTitle.Text = LR(102) + " - " + LR(66) + "/" + LR(1003)
                        txtSubTitle.Text = LR(104) + ":" + FormatDateTime(Datum, DateFormat.ShortDate)
                    Case 14
                        txtTitle.Text = LR(102)
                        ' Unlike cases 0, 1 and 11 to 13, this subtitle has a space after the
                        ' colon.
                        txtSubTitle.Text = LR(104) + ": " + FormatDateTime(Datum, DateFormat.ShortDate)
                End Select

                'Glava tabele
                lblF1.Text = LR(181)
                lblF2.Text = LR(336)
                lblF3.Text = LR(1036)
                lblF4.Text = LR(919)
                lblF5.Text = LR(900)
                txtMojaFirma.Text = GetFirma().FirmaIme

                ' Amount columns, group subtotals and grand totals are all hidden, leaving a plain
                ' list with a note column.
                If bBezIznosa Then
                    lblF3.Text = ""
                    lblF4.Text = "Napomena"
                    lblF5.Text = ""

                    ' Only lblF4 and lblF5 lose their left border; lblF2 and lblF3 keep theirs.
                    lblF4.Borders = DevExpress.XtraPrinting.BorderSide.None
                    lblF5.Borders = DevExpress.XtraPrinting.BorderSide.None
                    fldF3.Visible = False
                    fldF4.Visible = False
                    fldF5.Visible = False
                    SumFldF3.Visible = False
                    SumFldF4.Visible = False
                    SumFldF5.Visible = False
                    SumGFldF3.Visible = False
                    SumGFldF4.Visible = False
                    SumGFldF5.Visible = False


                End If
            Case "Hotel_PoNacionalnosti"
                txtTitle.Text = LR(108) + " - " + LR(3192)
                ' The subtitle is built before the service call. A caller that omits DoDatuma gets
                ' the parameter's default both printed here and sent to the service.
                txtSubTitle.Text = LR(608) + ":" + FormatDateTime(Datum, DateFormat.ShortDate) + "  " + LR(609) + ":" + FormatDateTime(DoDatuma, DateFormat.ShortDate)

                Dim CloudHotel As New CloudHotel.CloudHotelClient
                CloudHotel.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                CloudHotel.ClientCredentials.UserName.Password = gAutoLoginPassword
                CloudHotel.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
                Try
                    DT_Podaci = CloudHotel.Izvjestaj_PoNacionalnosti(gFirmaGUID, Vrsta, Datum, DoDatuma, IzvorOznaka).Tables(0)
                    CloudHotel.Close()
                    If IzvorOznaka <> "" Then
                        txtTitle.Text = IzvorOznaka
                        Exit Sub
                    End If
                Catch ex As Exception
                    CloudHotel.Abort()
                    txtTitle.Text = ex.Message
                    Exit Sub
                End Try
                lblF1.Text = LR(218)
                lblF2.Text = ""
                lblF3.Text = ""
                lblF4.Text = "Dolasci"
                lblF5.Text = "Noćenja"
                txtMojaFirma.Text = GetFirma().FirmaIme
                ' Hiding the group header drops the per-GRUPA subtotals. The grand totals for F4
                ' and F5 still print.
                GroupHeader1.Visible = False
                ' Detail rows keep F1, F4 and F5; F2 and F3 lose both their data and their
                ' captions, which were blanked above.
                fldf2.Visible = False
                fldF3.Visible = False
                SumFldF3.Visible = False

        End Select

        ' Runs only when data loaded. Every early Exit Sub above skips it.
        FixedResursi()

        ' *****   Izbacivanje konta

        If Vrsta = 6 Then
            ' Konta sintetička
            nCount = DT_Podaci.Rows.Count - 1
            ' Rows are walked backwards so that RemoveAt does not shift indexes that are still to
            ' be visited.
            For I = nCount To 0 Step -1
                ' Opis is a position-by-position mask where "X" matches any character. For
                ' example, mask "02X1" keeps "0231" and "02915" but drops "0241".
                For J As Integer = 0 To Opis.Length - 1
                    Try
                        Test1 = Opis.Substring(J, 1)
                        ' If SS_TEXT is shorter than the mask, is null (ToString gives an empty
                        ' string) or is missing, Substring or Item throws and the catch removes
                        ' the row. For example, mask "02X1" drops "023". An empty Opis runs no
                        ' inner iteration, so every row is kept.
                        Test2 = DT_Podaci.Rows(I).Item("SS_TEXT").ToString.Substring(J, 1)
                        If Test1 <> "X" AndAlso Test1 <> Test2 Then
                            DT_Podaci.Rows.RemoveAt(I)
                            Exit For
                        End If
                    Catch ex As Exception
                        DT_Podaci.Rows.RemoveAt(I)
                        Exit For
                    End Try
                Next

            Next
            ' RemoveAt has already taken the rows out of the collection; AcceptChanges then marks
            ' the remaining rows Unchanged.
            DT_Podaci.AcceptChanges()
            ' *****
        ElseIf Vrsta = 7 Then
            nCount = DT_Podaci.Rows.Count - 1
            For I = nCount To 0 Step -1
                ' Vrsta 7 to 10 keep rows whose account starts with Opis. Only the column differs:
                ' NG_KONTO, NG_KONTOAM, NG_KONTOISP or NG_KONTORAS.
                Pogodak = NullToPrazno(DT_Podaci.Rows(I).Item("NG_KONTO")).Trim()
                Try
                    ' With Opis "0230", an account "02301" becomes "0230" and is kept. An account
                    ' shorter than Opis makes Substring throw, so it stays whole, cannot equal
                    ' Opis, and is removed. An empty Opis keeps every row.
                    Pogodak = Pogodak.ToString.Substring(0, Opis.Length)
                Catch
                End Try
                If Pogodak <> Opis Then
                    DT_Podaci.Rows.RemoveAt(I)
                End If
            Next
            DT_Podaci.AcceptChanges()
            ' *****
        ElseIf Vrsta = 8 Then
            nCount = DT_Podaci.Rows.Count - 1
            For I = nCount To 0 Step -1
                ' Same prefix rule as Vrsta 7, applied to NG_KONTOAM.
                Pogodak = NullToPrazno(DT_Podaci.Rows(I).Item("NG_KONTOAM")).Trim()
                Try
                    Pogodak = Pogodak.ToString.Substring(0, Opis.Length)
                Catch
                End Try
                If Pogodak <> Opis Then
                    DT_Podaci.Rows.RemoveAt(I)
                End If
            Next
            DT_Podaci.AcceptChanges()
            ' *****

        ElseIf Vrsta = 9 Then
            nCount = DT_Podaci.Rows.Count - 1
            For I = nCount To 0 Step -1
                ' Same prefix rule as Vrsta 7, applied to NG_KONTOISP.
                Pogodak = NullToPrazno(DT_Podaci.Rows(I).Item("NG_KONTOISP")).Trim()
                Try
                    Pogodak = Pogodak.ToString.Substring(0, Opis.Length)
                Catch
                End Try
                If Pogodak <> Opis Then
                    DT_Podaci.Rows.RemoveAt(I)
                End If
            Next
            DT_Podaci.AcceptChanges()
            ' *****
        ElseIf Vrsta = 10 Then
            nCount = DT_Podaci.Rows.Count - 1
            For I = nCount To 0 Step -1
                ' Same prefix rule as Vrsta 7, applied to NG_KONTORAS.
                Pogodak = NullToPrazno(DT_Podaci.Rows(I).Item("NG_KONTORAS")).Trim()
                Try
                    Pogodak = Pogodak.ToString.Substring(0, Opis.Length)
                Catch
                End Try
                If Pogodak <> Opis Then
                    DT_Podaci.Rows.RemoveAt(I)
                End If
            Next
            DT_Podaci.AcceptChanges()
            ' *****
        End If

        ' Starts each GRUPA on a new page. The last group gets no trailing break.
        If bSvakaStranicaPosebno Then
            ' Without the flag, GroupFooter1 keeps the designer setting, which sets no page break,
            ' so groups follow one another on the same page.
            Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        End If

        ' DataSource is replaced by the filtered table, so row counts, group subtotals and grand
        ' totals reflect only the rows left after filtering.
        Me.DataSource = DT_Podaci
        ' DataMember keeps the designer name that every XRBinding path starts with, such as
        ' DTFields5Group.F3.
        Me.DataMember = "DTFields5Group"

        DT_Podaci.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the header and footer texts that do not depend on ReportName. The constructor calls it
    ''' only after a successful load and before filtering.
    ''' </summary>
    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma().FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma().DatumNaDokumentima Then
            ' With DatumNaDokumentima on, the print time is appended to the name.
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + CStr(Now)
        Else
            ' Prints the first name, a space, the first letter of the surname, a period and a
            ' trailing space. Strings.Left returns an empty string for an empty surname, so it
            ' leaves just the period.
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If

    End Sub
#End Region

End Class
