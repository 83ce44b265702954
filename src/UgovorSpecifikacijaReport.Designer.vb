<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UgovorSpecifikacijaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblDIO1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PlateDataSet1 As PlateDataSet
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPodNaslov As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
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
    Friend WithEvents lblDIO2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDIO3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblNEZR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDRR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIORText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel69 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel66 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel79 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel78 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel77 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel76 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOFText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPOREZ2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIODOD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIO2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDR2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDIO4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel95 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel94 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel93 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel98 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel99 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel96 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel97 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel103 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel102 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOUkupnoText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDIO5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupneObavezeText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPOREZTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDRTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupnoDoprinosi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIzjavaDole As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPOREZ As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
End Class
