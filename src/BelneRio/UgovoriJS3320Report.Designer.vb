Imports LineWin
Namespace Global.BelneRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UgovoriJS3320Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Field2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Text103 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents tot15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PlateDataSet1 As PlateDataSet
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtGradAndPosBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTelefon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifraOp1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifraOp2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifraOp3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOsnov1P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOsnov2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanOd1P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanOd2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd4P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd3P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd1P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd2P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd1P2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDrugiDio3Count As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDrugiDio4Dat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDrugiDio5Osnov As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
