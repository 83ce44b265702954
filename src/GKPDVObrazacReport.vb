' Builds a printable VAT form for a date range from a table fetched for that range. The
' constructor replaces the report's source tables with a copy of that table, derives a period code
' and a due month from the end date, and rewords some labels when the global language setting is
' "hrvatski". Totals are worked out at print time: lblP61 sums three labels, and lblP71 subtracts
' lblP61 from lblP51, so lblP71 uses whatever text lblP61 holds when it prints. The optional
' barcode value is kept in a field at construction and copied into both barcodes just before
' printing.
Imports System.Drawing.Printing

Imports DevExpress.XtraPrinting

Partial Public Class GKPDVObrazacReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblP71 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDostavitiDo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel69 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel73 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel76 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel75 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel79 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel78 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel77 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel80 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents BarijusKodus As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents BarijusKodus2 As DevExpress.XtraReports.UI.XRBarCode

    ''' <summary>
    ''' Stays empty unless the constructor receives a non-empty number; BarijusKodus_BeforePrint
    ''' copies it into both barcodes.
    ''' </summary>
    Private _zaBarijusKodus As String = String.Empty

    Public Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal OpcionoDugiBroj As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim PDVObrazac As DataTable = classGKServisi.PDVObrazac(OdDat, DoDat)
        ' Clearing first leaves the fetched table as the only source table; a copy is added so the
        ' original can be disposed straight after.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(PDVObrazac.Copy)
        PDVObrazac.Dispose()

        txtPeriod.Text = FormatDateTime(OdDat, DateFormat.ShortDate) & " - " & FormatDateTime(DoDat, DateFormat.ShortDate)

        ' The due month is the month after DoDat, and December wraps to January of the next year:
        ' a DoDat in December 2023 gives "1/2024" and a period label "2312".
        Dim MjesecPodatrazdoblja As Integer = DatePart(DateInterval.Month, DoDat, FirstDayOfWeek.Monday)
        Dim GodinaPodatrazdoblja As Integer = DatePart(DateInterval.Year, DoDat, FirstDayOfWeek.Monday)
        Dim PostojecaGodina As Integer

        PostojecaGodina = GodinaPodatrazdoblja
        Dim MjesecTekst As String = CStr(MjesecPodatrazdoblja)
        If MjesecPodatrazdoblja = 12 Then
            MjesecPodatrazdoblja = 1
            GodinaPodatrazdoblja += 1
        Else
            MjesecPodatrazdoblja = MjesecPodatrazdoblja + 1
        End If

        ' Only the period label gets the leading zero; lblDostavitiDo uses the unpadded month.
        If MjesecTekst.Length = 1 Then MjesecTekst = "0" & MjesecTekst

        lblDostavitiDo.Text = MjesecPodatrazdoblja & "/" & GodinaPodatrazdoblja

        ' A four-digit year keeps its last two digits, so 2024 with month 03 becomes "2403".
        If PostojecaGodina.ToString.Length = 4 Then
            lblPeriod.Text = PostojecaGodina.ToString.Substring(2) & MjesecTekst
        Else
            lblPeriod.Text = PostojecaGodina.ToString & MjesecTekst
        End If

        ' With no number, the barcodes stay in the layout but print in white; with a number, their
        ' borders are removed.
        If String.IsNullOrEmpty(OpcionoDugiBroj) = True Then
            BarijusKodus.ForeColor = Color.White
            BarijusKodus2.ForeColor = Color.White
        Else
            _zaBarijusKodus = OpcionoDugiBroj
            BarijusKodus.Borders = BorderSide.None
            BarijusKodus2.Borders = BorderSide.None
        End If

        ' The comparison ignores case, so "Hrvatski" also triggers these replacements; a Replace
        ' changes nothing if its label lacks that wording.
        If gLanguage.ToLower = "hrvatski" Then
            XrLabel10.Text = XrLabel10.Text.Replace("Identifikacioni", "Identifikacijski")

            XrLabel15.Text = XrLabel15.Text.Replace("vanposlovne", "izvanposlovne")

            XrLabel32.Text = XrLabel32.Text.Replace("registrovanih", "registriranih")

            XrLabel54.Text = XrLabel54.Text.Replace("tačni", "točni")

            XrLabel57.Text = XrLabel57.Text.Replace("odgovornog lica", "odgovorne osobe")
        End If

    End Sub

    Private Sub lblP61_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles lblP61.BeforePrint
        ' Any label that CDec cannot parse makes the total 0.00; for example, 100, 25.5 and 4.5
        ' give 130.00, formatted to two decimals in the current culture.
        Try
            lblP61.Text = FormatNumber(CDec(CDec(CDec(lblP41.Text) + CDec(lblP42.Text)) + CDec(lblP43.Text)), 2)
        Catch ex As Exception
            lblP61.Text = FormatNumber(0, 2)
        End Try
    End Sub

    Private Sub lblP71_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles lblP71.BeforePrint
        Try
            ' When lblP51 is not numeric, the label keeps its designed text; a failure converting
            ' lblP61 shows 0.00.
            If IsNumeric(lblP51.Text) Then lblP71.Text = FormatNumber(CDec(CDec(lblP51.Text) - CDec(lblP61.Text)), 2)
        Catch ex As Exception
            lblP71.Text = FormatNumber(0, 2)
        End Try
    End Sub

    Private Sub BarijusKodus_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles BarijusKodus.BeforePrint
        ' This runs when the first barcode prints and sets both barcodes, so the second gets the
        ' value without a handler of its own.
        BarijusKodus.Text = _zaBarijusKodus
        BarijusKodus2.Text = _zaBarijusKodus

    End Sub

End Class
