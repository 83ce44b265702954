<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PLSpecifikacijaVlasnikReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PlateDataSet1 As PlateDataSet
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObrazac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVrstaDjelatnosti As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOpcina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaDo3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaDo4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaDo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaDo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecDo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecDo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanDo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanDo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel73 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22_RBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21_RBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel66 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22_Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21_Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel76 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21_Iznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21_Stopa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDRR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel84 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel82 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel81 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22_Stopa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIzjavaDole As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel83 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJMB1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22_Iznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldDatumIsplate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSatiBolovanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSati As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojZaposlenih As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22a_Iznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22a_Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22a_RBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21a_RBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21a_Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21a_Stopa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl21a_Iznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl20a_Iznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl20a_Stopa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl20a_Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl20a_RBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl22a_Stopa As DevExpress.XtraReports.UI.XRLabel
End Class
