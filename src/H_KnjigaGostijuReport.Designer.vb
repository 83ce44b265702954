<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class H_KnjigaGostijuReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.tblDetail = New DevExpress.XtraReports.UI.XRTable()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPodnaslov = New DevExpress.XtraReports.UI.XRLabel()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblDetail})
        Me.Detail.HeightF = 20.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblDetail
        '
        Me.tblDetail.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.tblDetail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.tblDetail.Name = "tblDetail"
        Me.tblDetail.SizeF = New System.Drawing.SizeF(747.0!, 20.0!)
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtFirma, Me.txtTitle, Me.txtPodnaslov, Me.tblHeader})
        Me.ReportHeader.HeightF = 120.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtFirma
        '
        Me.txtFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.SizeF = New System.Drawing.SizeF(609.0!, 23.0!)
        Me.txtFirma.Text = "txtFirma"
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 35.0!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.SizeF = New System.Drawing.SizeF(747.0!, 39.0!)
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtPodnaslov
        '
        Me.txtPodnaslov.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtPodnaslov.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.0!)
        Me.txtPodnaslov.Name = "txtPodnaslov"
        Me.txtPodnaslov.SizeF = New System.Drawing.SizeF(747.0!, 20.0!)
        Me.txtPodnaslov.Text = ""
        Me.txtPodnaslov.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'tblHeader
        '
        Me.tblHeader.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.SizeF = New System.Drawing.SizeF(747.0!, 20.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 35.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(328.0!, 10.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(446.0!, 10.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.SizeF = New System.Drawing.SizeF(301.0!, 22.5!)
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(301.0!, 22.5!)
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'H_KnjigaGostijuReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents tblDetail As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPodnaslov As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
End Class
