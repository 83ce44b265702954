Partial Class GKBrutoBilans
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine16 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine20 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine19 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine18 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblKrajnjeStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTekuciPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPocetnoStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKonto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblS3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblD3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblS2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblD2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblS1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblD1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine24 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblBiljeskeNaslov As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Rich1 As DevExpress.XtraReports.UI.XRRichText
End Class
