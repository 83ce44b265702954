<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RMKarticeRobeSintRpt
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
  Friend WithEvents Detalji As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
  Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
  Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
  Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
  Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
  Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
  Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
  Friend WithEvents GHGrupa As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents GHKat As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
  Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents txtSubTitle2 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents GlavniOpis As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents fldStanje As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents fldIzlaz As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents fldUlaz As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents lblKategorija As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents vrijednost As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Saldo As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents potrazuje As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents duguje As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents ulaz As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents izlaz As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents stanje As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Kolicina As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents realPorez As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents ukalPorez As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents realMarza As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents ukalMarza As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Valuta As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents txtSubTitle3 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Ukupno As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents lblNV As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
End Class
