<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PLGIP1022Report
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

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Field2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Text103 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents Text2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PlateDataSet1 As PlateDataSet
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtGodina As DevExpress.XtraReports.UI.XRLabel
End Class
