' Layout of the fields OB_KPRReport declares: owner and firm data, title and period in the report
' header, page numbers in the page footer. The XrLabel captions have no known place or text (no
' sibling report shows them) and are created and named only.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OB_KPRReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtGodina = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtF2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtF1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtF3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtF6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtF5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtF4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel70 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel71 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel73 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel72 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblPeriod = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtTitle, Me.txtGodina, Me.txtF2, Me.txtF1, Me.txtF3, Me.txtF6, Me.txtF5, Me.txtF4, Me.lblPeriod})
        Me.ReportHeader.HeightF = 104.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.HeightF = 4.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 20.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'DS_Reports1
        '
        Me.DS_Reports1.DataSetName = "DS_Reports"
        Me.DS_Reports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtTitle.StylePriority.UseFont = False
        '
        'txtGodina
        '
        Me.txtGodina.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtGodina.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 0.0!)
        Me.txtGodina.Name = "txtGodina"
        Me.txtGodina.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtGodina.StylePriority.UseFont = False
        '
        'txtF2
        '
        Me.txtF2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtF2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.txtF2.Name = "txtF2"
        Me.txtF2.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtF2.StylePriority.UseFont = False
        '
        'txtF1
        '
        Me.txtF1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtF1.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 20.0!)
        Me.txtF1.Name = "txtF1"
        Me.txtF1.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtF1.StylePriority.UseFont = False
        '
        'txtF3
        '
        Me.txtF3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtF3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.txtF3.Name = "txtF3"
        Me.txtF3.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtF3.StylePriority.UseFont = False
        '
        'txtF6
        '
        Me.txtF6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtF6.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 40.0!)
        Me.txtF6.Name = "txtF6"
        Me.txtF6.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtF6.StylePriority.UseFont = False
        '
        'txtF5
        '
        Me.txtF5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtF5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.txtF5.Name = "txtF5"
        Me.txtF5.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtF5.StylePriority.UseFont = False
        '
        'txtF4
        '
        Me.txtF4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtF4.LocationFloat = New DevExpress.Utils.PointFloat(330.0!, 60.0!)
        Me.txtF4.Name = "txtF4"
        Me.txtF4.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.txtF4.StylePriority.UseFont = False
        '
        'lblPeriod
        '
        Me.lblPeriod.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPeriod.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.0!)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.SizeF = New System.Drawing.SizeF(320.0!, 18.0!)
        Me.lblPeriod.StylePriority.UseFont = False
        '
        'XrLabel61
        '
        Me.XrLabel61.Name = "XrLabel61"
        '
        'XrLabel60
        '
        Me.XrLabel60.Name = "XrLabel60"
        '
        'XrLabel62
        '
        Me.XrLabel62.Name = "XrLabel62"
        '
        'XrLabel70
        '
        Me.XrLabel70.Name = "XrLabel70"
        '
        'XrLabel69
        '
        Me.XrLabel69.Name = "XrLabel69"
        '
        'XrLabel71
        '
        Me.XrLabel71.Name = "XrLabel71"
        '
        'XrLabel73
        '
        Me.XrLabel73.Name = "XrLabel73"
        '
        'XrLabel72
        '
        Me.XrLabel72.Name = "XrLabel72"
        '
        'XrLabel68
        '
        Me.XrLabel68.Name = "XrLabel68"
        '
        'XrLabel64
        '
        Me.XrLabel64.Name = "XrLabel64"
        '
        'XrLabel63
        '
        Me.XrLabel63.Name = "XrLabel63"
        '
        'XrLabel65
        '
        Me.XrLabel65.Name = "XrLabel65"
        '
        'XrLabel67
        '
        Me.XrLabel67.Name = "XrLabel67"
        '
        'XrLabel66
        '
        Me.XrLabel66.Name = "XrLabel66"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 2.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        '
        'OB_KPRReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageFooter})
        Me.DataMember = "KPR_DT"
        Me.DataSource = Me.DS_Reports1
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
End Class
