' Lets the user choose a date range, either typed, picked from a preset period list, or moved
' forward one month with a button, and then runs the report or export chosen by the mode fields
' the caller sets. Load calls Resursi to set captions, visibility and which radio options remain,
' fills the period combo, and sets default dates. The isloading flag stops the combo handler from
' overwriting those defaults. Printaj branches on myPosiljalac to show DevExpress report previews,
' write CSV files, save a downloaded byte array as .xls, or call a web service, write
' pipe-delimited text files and zip them.
Imports System.Text
Imports System.ServiceModel

Public Class UpitnaDatumiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Mode code that drives Resursi, the Load defaults, Printaj and the radio handler. The values
    ''' tested here are 1, 5, 1001, 1002, 1003, 1004, 1007, 2001 and 3000. The caller must set it
    ''' before the form loads, because Load reads it immediately.
    ''' </summary>
    Friend myPosiljalac As Short
    Friend myNaslov As String
    ''' <summary>
    ''' Sub-mode read by Load and Resursi. Within mode 1, the values 1 and 2 change the captions and
    ''' the export path. Mode 1007 also passes it to RMTopArtikliReport.
    ''' </summary>
    Friend myPodvrsta As Short 'trenutno . . . 1 = Jalvaro . . kasnije ces dodati i ostale (WebLink)

    ''' <summary>
    ''' The position of each label must match the index cases in DatumiPrijedlog_Vrati: A is index
    ''' 0, the current month, through H at index 7, the previous quarter. Reordering the labels
    ''' would make the combo fill in the wrong range.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}

    ''' <summary>
    ''' True only while Load runs, so cboPeriodi_SelectedIndexChanged ignores changes made during
    ''' setup.
    ''' </summary>
    Dim isloading As Boolean

    ''' <summary>
    ''' Empty until the first export of mode 3000 asks for a folder. After that, later exports from
    ''' the same form instance reuse the folder without asking again.
    ''' </summary>
    Dim IQVIAExportPut As String = ""

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Resursi runs before the dates are set, so captions and radio items exist first. The
    ''' first-of-year-to-today default applies only when an editor is empty. The later mode checks
    ''' then overwrite it unconditionally.
    ''' </summary>
    Private Sub UpitnaDatumiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isloading = True
        Resursi()
        PopulateCboPeriodi()
        If deOdDatum.Text = "" Then
            ' Day and month are both 1 here, so the day/month order of the parsed string does not
            ' matter.
            deOdDatum.EditValue = FMDT(CDate("01/01/" & CStr(Year(Now))), DateFormat.ShortDate)
        End If
        If deDoDatum.Text = "" Then
            deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If

        ' Tested without checking myPosiljalac, so any mode with myPodvrsta = 1 starts on the
        ' current calendar month.
        If myPodvrsta = 1 Then
            Dim mjesecZaPeriod As Integer = Month(Now)
            Dim godinaZaPeriod As Integer = Year(Now)
            ' The string is built day first, as in "1/4/year" for month 4, and CDate parses it
            ' with the current culture. This branch, and the identical month logic below,
            ' therefore expects a day/month short date order.
            Dim poDatumOd As Date = CDate(FormatDateTime(CDate("1/" & mjesecZaPeriod & "/" & godinaZaPeriod), DateFormat.ShortDate))
            Dim poDatumDo As Date
            Select Case mjesecZaPeriod
                Case 4, 6, 9, 11 '30
                    poDatumDo = CDate(FormatDateTime(CDate("30/" & mjesecZaPeriod & "/" & godinaZaPeriod), DateFormat.ShortDate))
                Case 2
                    ' February ends on the 29th when the year divides by 4, and on the 28th
                    ' otherwise.
                    If godinaZaPeriod Mod 4 = 0 Then
                        poDatumDo = CDate(FormatDateTime(CDate("29/" & mjesecZaPeriod & "/" & godinaZaPeriod), DateFormat.ShortDate))
                    Else
                        poDatumDo = CDate(FormatDateTime(CDate("28/" & mjesecZaPeriod & "/" & godinaZaPeriod), DateFormat.ShortDate))
                    End If
                Case Else
                    poDatumDo = CDate(FormatDateTime(CDate("31/" & mjesecZaPeriod & "/" & godinaZaPeriod), DateFormat.ShortDate))
            End Select

            deOdDatum.EditValue = FMDT(poDatumOd, DateFormat.ShortDate)
            deDoDatum.EditValue = FMDT(poDatumDo, DateFormat.ShortDate)
        End If

        ' Mode 5 replaces any earlier default with the whole previous year. It uses year-month-day
        ' strings, which do not depend on the culture's day/month order.
        If myPosiljalac = 5 Then
            deOdDatum.EditValue = FMDT(CDate(CStr(Year(Now()) - 1) & "-01-01"), DateFormat.ShortDate)
            deDoDatum.EditValue = FMDT(CDate(CStr(Year(Now()) - 1) & "-12-31"), DateFormat.ShortDate)

        End If
        ' From here on, picking a preset period in cboPeriodi rewrites both dates.
        isloading = False
    End Sub

    ''' <summary>
    ''' Only mode 1003 opens a help topic. Setting e.Cancel = True cancels the default help-button
    ''' behaviour, so the form does not switch into the help cursor mode after the click.
    ''' </summary>
    Private Sub KontniPlanForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        If myPosiljalac = 1003 Then 'Export FZO
            Call HelpPoziv(121323)
        End If
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Printaj reads RadioGroup1 by SelectedIndex or EditValue, so the items kept here must line up
    ''' with its cases. Each removal runs from the highest index down, so every RemoveAt still
    ''' points at the intended original item.
    ''' </summary>
    Private Sub Resursi()
        ' Cleared for every mode before branching. Only the default branch of mode 1 labels item 7
        ' again.
        RadioGroup1.Properties.Items(7).Description = "" 'a nikada ne prikazuj "budget"

        If myPosiljalac = 1 Then 'Export JRXML ili FRX i RPTX
            If myPodvrsta = 1 Then
                Me.Text = "Export Jalvaro"
                RadioGroup1.Visible = False
                btnPrintaj.Text = "Export"
            ElseIf myPodvrsta = 2 Then
                Me.Text = "Export WebLink"
                btnPrintaj.Text = "Export"
            Else
                Me.Text = myNaslov
                ' All eight original items keep their labels here, matching Printaj cases 0 to 7
                ' for mode 1.
                RadioGroup1.Properties.Items(0).Description = LR(565, -1) & " (" & LR(2844, -1) & ")"
                RadioGroup1.Properties.Items(1).Description = LR(566, -1) & " (" & LR(2844, -1) & ")"
                RadioGroup1.Properties.Items(2).Description = LR(567, -1) & " (" & LR(2844, -1) & ")"
                RadioGroup1.Properties.Items(3).Description = String.Format("{0} ({1})", LR(604, -1), LR(567, -1)) 'Pregled
                RadioGroup1.Properties.Items(4).Description = String.Format("{0} ({1})", LR(427, -1), LR(567, -1)) 'Bruto Bilans
                RadioGroup1.Properties.Items(5).Description = String.Format("{0} ({1})", LR(604, -1), LR(566, -1)) 'Pregled
                RadioGroup1.Properties.Items(6).Description = String.Format("{0} ({1})", LR(427, -1), LR(566, -1)) 'Bruto Bilans
                RadioGroup1.Properties.Items(7).Description = String.Format("{0} ({1})", LR(427, -1), LR(972, -1)) 'Bruto Bilans
                btnPrintaj.Text = LR(160, -1)    'Pregled
                ceKontaNaDrugom.Text = LR(1862, -1) 'Konta na drugom
                ceKontaNaDrugom.Visible = True
                btnPrintCSV.Caption = "Export CSV"
                btnPrintCSVraw.Caption = "Export CSV (Raw)"
                chkPuniPromet.Visible = True
                chkPuniPromet.Text = LR(422, -1) 'Puni promet
            End If
        ElseIf myPosiljalac = 5 Then
            Me.Text = String.Format("{0} {1}", LR(102, -1), LR(505, -1))
            RadioGroup1.Properties.Items(0).Description = LR(100, -1) '"Nalog" 
            RadioGroup1.Properties.Items(1).Description = LR(950, -1) '"Sjednica pmv" 
            RadioGroup1.Properties.Items(2).Description = String.Format("{0}/{1}", LR(100, -1), LR(950, -1)) 'Nalog/Zap.Sjednice 
            RadioGroup1.Properties.Items(3).Description = String.Format("{0}/{1}", LR(950, -1), LR(100, -1)) 'Sjednica/Nalog 
            RadioGroup1.Properties.Items(4).Description = "Tekući Period"

            RadioGroup1.Properties.Items(5).Description = "Nabavka/Rashod"

            ' Removing index 7 before 6 leaves items 0 to 5 of the original list in place.
            RadioGroup1.Properties.Items.RemoveAt(7) 'a nikada ne prikazuj "budget"
            RadioGroup1.Properties.Items.RemoveAt(6) 'a nikada ne prikazuj "uspor promet"

            ceKontaNaDrugom.Text = "po Datumu Naloga"
            ceKontaNaDrugom.Visible = True
            btnPrintaj.Text = LR(160, -1)    'Pregled
        ElseIf myPosiljalac = 1001 Then
            Me.Text = LR(523, -1) 'Mali Magacin sa Saldima
            RadioGroup1.Visible = False
            btnPrintaj.Text = LR(160, -1) 'Pregled
            ceKontaNaDrugom.Text = LR(2299, -1) 'Izlist-Materijal na drugom
            ceKontaNaDrugom.Visible = True
        ElseIf myPosiljalac = 1002 Then 'Potrazivanja od Kupaca
            Me.Text = LR(972, -1)
            RadioGroup1.Visible = False
            btnPrintaj.Text = LR(160, -1) 'Pregled
        ElseIf myPosiljalac = 1003 Then 'FZO FBiH /ZZO FBiH i sr.
            Me.Text = "FZO FBiH/ZZO FBiH"
            RadioGroup1.Visible = True
            RadioGroup1.Properties.Items(0).Description = "FZO FBiH"
            RadioGroup1.Properties.Items(1).Description = "ZZO FBiH"
            ' Mode 1003 ends with only items 0 and 1.
            RadioGroup1.Properties.Items.RemoveAt(7) 'a nikada ne prikazuj "budget"
            RadioGroup1.Properties.Items.RemoveAt(6) 'a nikada ne prikazuj "uspor promet"
            RadioGroup1.Properties.Items.RemoveAt(5) 'a nikada ne prikazuj "promet"
            RadioGroup1.Properties.Items.RemoveAt(4) 'a nikada ne prikazuj "uspor pregled"
            RadioGroup1.Properties.Items.RemoveAt(3) 'a nikada ne prikazuj "pregled"
            RadioGroup1.Properties.Items.RemoveAt(2) 'a nikada ne prikazuj "dnevnik"

            ceKontaNaDrugom.Visible = False
            btnPrintaj.Text = LR(160, -1) 'Pregled
            btnPrintCSV.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnPrintCSVraw.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ElseIf myPosiljalac = 1004 Then 'Vozila / TUS / IzlistKilometraze
            Me.Text = LR(842, -1) & " (Servis Br: " & gServisiVozilaObjekatID & ")"
            ceKontaNaDrugom.Visible = False
            btnPrintaj.Text = LR(160, -1)    'Pregled
            btnPrintCSV.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnPrintCSVraw.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            RadioGroup1.Properties.Items(0).Description = LR(842, -1) 'Stalno: Vozila - Prometi
            RadioGroup1.Properties.Items(1).Description = LR(2221, -1) 'Potrošači 
            RadioGroup1.Properties.Items(2).Description = LR(1692, -1) 'Izlist-Kilometraže
            RadioGroup1.Properties.Items(3).Description = "TUS" 'izlist --- vozila

            ' Mode 1004 keeps items 0 to 3, which match the four cases Printaj handles for this
            ' mode.
            RadioGroup1.Properties.Items.RemoveAt(7) 'a nikada ne prikazuj "budget"
            RadioGroup1.Properties.Items.RemoveAt(6) 'a nikada ne prikazuj "uspor promet"
            RadioGroup1.Properties.Items.RemoveAt(5) 'a nikada ne prikazuj "promet"
            RadioGroup1.Properties.Items.RemoveAt(4) 'a nikada ne prikazuj "uspor pregled"

        ElseIf myPosiljalac = 1007 Then 'Top Artikli
            Me.Text = LR(3190, -1)
            RadioGroup1.Properties.Items(0).Description = LR(929, -1)
            RadioGroup1.Properties.Items(1).Description = LR(1035, -1)
            RadioGroup1.Properties.Items(2).Description = LR(1308, -1)
            RadioGroup1.Properties.Items(3).Description = ""
            RadioGroup1.Properties.Items(4).Description = ""
            RadioGroup1.Properties.Items(5).Description = ""
            RadioGroup1.Properties.Items(6).Description = ""

            ' Indexes 6 down to 3 are removed, but the original item 7 is not. It moves to index 3
            ' with the empty description set at the top of this method, so four items remain.
            RadioGroup1.Properties.Items.RemoveAt(6)
            RadioGroup1.Properties.Items.RemoveAt(5)
            RadioGroup1.Properties.Items.RemoveAt(4)
            RadioGroup1.Properties.Items.RemoveAt(3)


            ceKontaNaDrugom.Visible = False
            btnPrintaj.Text = LR(160, -1) 'Pregled
            btnPrintCSV.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnPrintCSVraw.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ElseIf myPosiljalac = 2001 Then 'Promotivci
            Me.Text = "Pregled" '
            ceKontaNaDrugom.Visible = False
            RadioGroup1.Visible = False

            btnPrintCSV.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            btnPrintCSVraw.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            btnPrintaj.Text = LR(160, -1) 'Pregled
        ElseIf myPosiljalac = 3000 Then 'Export

            Me.Text = "Export IQVIA"
            ceKontaNaDrugom.Visible = False
            chkPuniPromet.Visible = False

            RadioGroup1.Visible = False
            btnPrintaj.Text = "Export"
        End If

        ' These two labels are set for every mode. RadioGroup1_SelectedIndexChanged can later swap
        ' them in mode 1004.
        lblOdDatum.Text = LR(568, -1)
        lblDoDatum.Text = LR(569, -1)
        btnIzlaz.Text = LR(15, 0)    'Izlaz
    End Sub

    ''' <summary>
    ''' SamSvoj is read only in mode 1. There, 0 shows a preview, 1 exports the built report through
    ''' ExportToCsv, and any other value, such as the 2 sent by the raw CSV button, exports the
    ''' DataTable passed into the report constructor. The other modes ignore SamSvoj.
    ''' </summary>
    Private Sub Printaj(Optional ByVal SamSvoj As Short = 0)
        Dim myReport As DevExpress.XtraReports.UI.XtraReport

        If myPosiljalac = 1 Then 'Export JRXML ili FRX i RPTX
            If myPodvrsta = 1 Then 'Export Jalvaro Selmerex
                Dim xTVByte() As Byte = Nothing

                ' A result of Nothing skips the save dialog, and no message is shown.
                xTVByte = classDocumentManager.Selmerex_ExportJalvaro(deOdDatum.EditValue, deDoDatum.EditValue)
                If xTVByte IsNot Nothing Then
                    'zapiši na disk:
                    SaveFD.DefaultExt = "xls"
                    SaveFD.Filter = "Excel Files (*.xls)|*.xls"
                    'sa dialogom
                    If SaveFD.ShowDialog = DialogResult.OK Then
                        System.IO.File.WriteAllBytes(SaveFD.FileName, xTVByte)
                    End If
                End If
            ElseIf SamSvoj = 0 Or SamSvoj = 1 Then
                ' Cases 3 to 7 build the same report class and differ only in the True/False flag
                ' and in the numeric argument 1, 2 or 93. The index is the item's position, so it
                ' depends on Resursi leaving all eight items in mode 1.
                Select Case RadioGroup1.SelectedIndex
                    Case 0, 1, 2 'standard report: sinteticki/analiticki/detaljni bruto bilans, na prvom rasporedu
                        ' RadioGroup1.EditValue passes the selected item's value rather than its
                        ' position.
                        myReport = New GKIzvjestajReport(myNaslov, deOdDatum.EditValue, deDoDatum.EditValue, RadioGroup1.EditValue, ceKontaNaDrugom.Checked, Nothing, False)
                    Case 3
                        Dim iVrstaRPT As Integer = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, True, ceKontaNaDrugom.Checked, chkPuniPromet.Checked, "", 1, "", Nothing, False, False, False)
                    Case 4
                        Dim iVrstaRPT As Integer = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, True, ceKontaNaDrugom.Checked, chkPuniPromet.Checked, "", 2, "", Nothing, False, False, False)
                    Case 5
                        Dim iVrstaRPT As Integer = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, False, ceKontaNaDrugom.Checked, chkPuniPromet.Checked, "", 1, "", Nothing, False, False, False)
                    Case 6
                        Dim iVrstaRPT As Integer = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, False, ceKontaNaDrugom.Checked, chkPuniPromet.Checked, "", 2, "", Nothing, False, False, False)
                    Case 7
                        Dim iVrstaRPT As Integer = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, False, ceKontaNaDrugom.Checked, chkPuniPromet.Checked, "", 93, "", Nothing, False, False, False)
                    Case Else
                        myReport = New GKIzvjestajReport(myNaslov, deOdDatum.EditValue, deDoDatum.EditValue, RadioGroup1.EditValue, ceKontaNaDrugom.Checked, Nothing, False)
                End Select

                ' The preview and CSV branches both use myReport as built above. Only the output
                ' target differs.
                If SamSvoj = 0 Then
                    Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
                    new_PT.ShowRibbonPreview()
                Else
                    SaveFD.DefaultExt = "csv"
                    SaveFD.Filter = "CSV Files (*.csv)|*.csv"
                    SaveFD.FileName = "ExportCSV.csv"

                    If SaveFD.ShowDialog = DialogResult.OK Then
                        myReport.ExportToCsv(SaveFD.FileName)
                    End If
                End If
            Else
                ' The table is passed to the constructor, and the report is then disposed without
                ' being shown or exported. The CSV content therefore comes only from whatever the
                ' constructor puts into MyDT. Index 7 has no case here and falls to Case Else, and
                ' the full-turnover checkbox is passed as False.
                Dim MyDT As New DataTable
                Dim iVrstaRPT As Integer = RadioGroup1.SelectedIndex
                Select Case iVrstaRPT
                    Case 0, 1, 2 'standard report: sinteticki/analiticki/detaljni bruto bilans, na prvom rasporedu
                        myReport = New GKIzvjestajReport(myNaslov, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), RadioGroup1.EditValue, ceKontaNaDrugom.Checked, MyDT, False)
                    Case 3
                        iVrstaRPT = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, True, ceKontaNaDrugom.Checked, False, "", 1, "", MyDT, False, False, False)
                    Case 4
                        iVrstaRPT = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, True, ceKontaNaDrugom.Checked, False, "", 2, "", MyDT, False, False, False)
                    Case 5
                        iVrstaRPT = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, False, ceKontaNaDrugom.Checked, False, "", 1, "", MyDT, False, False, False)
                    Case 6
                        iVrstaRPT = 0
                        myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), myNaslov, False, ceKontaNaDrugom.Checked, False, "", 2, "", MyDT, False, False, False)
                    Case Else
                        myReport = New GKIzvjestajReport(myNaslov, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), RadioGroup1.EditValue, ceKontaNaDrugom.Checked, MyDT, False)
                End Select

                myReport.Dispose()
                Export_DT_CSV(MyDT, "ExportRaw")
                MyDT.Dispose()
            End If
        ElseIf myPosiljalac = 1002 Then 'Potrazivanja od Kupaca - 10 sa listom Partnera . . .
            ' Mode 1002 builds a single fixed report: kind 10, numeric argument 91, and no title.
            Dim iVrstaRPT As Integer = 10
            myReport = New GKBrutoBilans(iVrstaRPT, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), "", False, False, False, "", 91, "", Nothing, False, False, False)
            Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
            new_PT.ShowRibbonPreview()
        ElseIf myPosiljalac = 1003 Then 'Export FZO
        ElseIf myPosiljalac = 1004 Then 'Vozila / TUS / IzlistKilometraze
            ' Cases 0 and 1 share code 1004 and differ in the last argument. Case 2 switches to
            ' code 1005, and case 3 uses a separate report class. A value outside 0 to 3 shows
            ' nothing.
            Select Case RadioGroup1.EditValue
                Case 0
                    myReport = New ReportF2(1004, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), 0)
                    Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
                    new_PT.ShowRibbonPreview()
                Case 1
                    myReport = New ReportF2(1004, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), 1)
                    Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
                    new_PT.ShowRibbonPreview()
                Case 2
                    myReport = New ReportF2(1005, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), 0)
                    Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
                    new_PT.ShowRibbonPreview()
                Case 3
                    ' This constructor takes the end date first and the start date second. When
                    ' option 3 is selected, the radio handler has set the start to one year before
                    ' the end.
                    myReport = New VozilaTUSReport(CDate(deDoDatum.EditValue), CDate(deOdDatum.EditValue))
                    Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
                    new_PT.ShowRibbonPreview()
            End Select

        ElseIf myPosiljalac = 1007 Then 'Top Artikli
            ' Passes the radio item's value and myPodvrsta straight through. In this mode the
            ' selectable items are the first three set in Resursi.
            myReport = New RMTopArtikliReport(CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), RadioGroup1.EditValue, myPodvrsta, "")
            Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
            new_PT.ShowRibbonPreview()
        ElseIf myPosiljalac = 3000 Then 'Export IQVIA
            ' The folder browser appears only on the first export. A cancelled dialog leaves the
            ' path empty, so the next click asks again.
            If IQVIAExportPut = "" Then
                If FBD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    IQVIAExportPut = FBD.SelectedPath
                    IQVIAExporti(IQVIAExportPut)
                End If
            Else
                IQVIAExporti(IQVIAExportPut)
            End If
        Else 'PROMETI
            ' Modes without their own branch end up here, including 5, 1001 and 2001 from Resursi.
            myReport = New StalnaRekapitulacijaReport("StalnaRekapitulacija", CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), RadioGroup1.EditValue, ceKontaNaDrugom.Checked)
            Dim new_PT As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
            new_PT.ShowRibbonPreview()
        End If

    End Sub


    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Call Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Call Printaj()
    End Sub

    ''' <summary>
    ''' Runs Printaj with SamSvoj set to 1. That value matters only in mode 1; Resursi hides this
    ''' button in several other modes.
    ''' </summary>
    Private Sub btnPrintCSV_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintCSV.ItemClick
        Call Printaj(1)
    End Sub

    ''' <summary>
    ''' SamSvoj 2 selects the raw DataTable export in mode 1.
    ''' </summary>
    Private Sub btnPrintCSVraw_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintCSVraw.ItemClick
        Call Printaj(2)
    End Sub
    ''' <summary>
    ''' Clears the list first, so calling it again does not add duplicate entries.
    ''' </summary>
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()

        For Each s As String In nizPerioda
            cboPeriodi.Properties.Items.Add(s)
        Next

    End Sub

    ''' <summary>
    ''' SelectedIndex is passed unchanged to DatumiPrijedlog_Vrati. An index outside 0 to 7, such as
    ''' -1 after the list is cleared, matches no case there and returns the default Date value.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isloading Then Exit Sub
        Dim myIndex As Integer = cboPeriodi.SelectedIndex
        ' The function runs once for the start date and once for the end date, and each call reads
        ' Now separately.
        deOdDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 0), DateFormat.ShortDate)	' Datum
        deDoDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 1), DateFormat.ShortDate)	' Datum
        btnPrintaj.Focus()

    End Sub

    ''' <summary>
    ''' Computes both ends of the preset range for MyIndex, then returns the start when Koji is 0
    ''' and the end for any other value. The index order follows nizPerioda.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim DatumOd As Date
        Dim DatumDo As Date

        Dim MyGodina As Integer = Year(Now)
        Dim MyMjesec As Integer = Month(Now)

        Select Case MyIndex
            Case 0              ' Tekuci mjesec . . .
                DatumOd = CDate(FormatDateTime(CDate("1/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                Select Case MyMjesec
                    Case 4, 6, 9, 11
                        DatumDo = CDate(FormatDateTime(CDate("30/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                    Case 2
                        If MyGodina Mod 4 = 0 Then
                            DatumDo = CDate(FormatDateTime(CDate("29/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                        Else
                            DatumDo = CDate(FormatDateTime(CDate("28/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                        End If
                    Case Else
                        DatumDo = CDate(FormatDateTime(CDate("31/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                End Select
            ' Runs from the first day of the current year to today, the same range as the Load
            ' default.
            Case 1 'Tekuca godina
                DatumOd = CDate("01/01/" & CStr(Year(Now)))
                DatumOd = CDate(FormatDateTime(DatumOd, DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            ' The month steps back with a wrap: month 1 becomes month 12 of the previous year, and
            ' its length is then chosen as in case 0.
            Case 2 'Prosli mjesec
                If MyMjesec = 1 Then
                    MyMjesec = 12
                    MyGodina = MyGodina - 1
                Else
                    MyMjesec = MyMjesec - 1
                End If
                DatumOd = CDate(FormatDateTime(CDate("1/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                Select Case MyMjesec
                    Case 4, 6, 9, 11
                        DatumDo = CDate(FormatDateTime(CDate("30/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                    Case 2
                        If MyGodina Mod 4 = 0 Then
                            DatumDo = CDate(FormatDateTime(CDate("29/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                        Else
                            DatumDo = CDate(FormatDateTime(CDate("28/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                        End If
                    Case Else
                        DatumDo = CDate(FormatDateTime(CDate("31/" & CStr(MyMjesec) & "/" & CStr(MyGodina)), DateFormat.ShortDate))
                End Select
            Case 3 'Prosla godina
                DatumOd = CDate(FormatDateTime(CDate("1/1/" & CStr(MyGodina - 1)), DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime(CDate("31/12/" & CStr(MyGodina - 1)), DateFormat.ShortDate))
            ' Cases 4 and 5 share a fixed start date. Case 4 ends today, and case 5 ends on the
            ' last day of the previous year.
            Case 4
                DatumOd = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 5
                DatumOd = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime(CDate("31/12/" & CStr(MyGodina - 1)), DateFormat.ShortDate))
            ' Months are grouped in threes. For example, month 5 falls in the second group, giving
            ' a range from the first day of month 4 to the last day of month 6.
            Case 6 'Tekuci kvartal
                Select Case MyMjesec
                    Case 1, 2, 3 ' 1. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/1/" & MyGodina), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("31/3/" & MyGodina), DateFormat.ShortDate))
                    Case 4, 5, 6  '2. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/4/" & MyGodina), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("30/6/" & MyGodina), DateFormat.ShortDate))
                    Case 7, 8, 9 '3. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/7/" & MyGodina), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("30/9/" & MyGodina), DateFormat.ShortDate))
                    Case 10, 11, 12 '4. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/10/" & MyGodina), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("31/12/" & MyGodina), DateFormat.ShortDate))
                End Select
            ' Steps back one quarter. Months 1 to 3 give the last quarter of the previous year,
            ' and the other groups stay in the current year.
            Case 7 'Prosli kvartal
                Select Case MyMjesec
                    Case 1, 2, 3 ' 1. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/10/" & CStr(MyGodina - 1)), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("31/12/" & CStr(MyGodina - 1)), DateFormat.ShortDate))
                    Case 4, 5, 6  '2. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/1/" & MyGodina), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("31/3/" & MyGodina), DateFormat.ShortDate))
                    Case 7, 8, 9 '3. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/4/" & MyGodina), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("30/6/" & MyGodina), DateFormat.ShortDate))
                    Case 10, 11, 12 '4. kvartal
                        DatumOd = CDate(FormatDateTime(CDate("1/7/" & MyGodina), DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime(CDate("30/9/" & MyGodina), DateFormat.ShortDate))
                End Select
        End Select
        ' Both dates were computed above; Koji only chooses which one to return.
        If Koji = 0 Then
            DatumiPrijedlog_Vrati = DatumOd
        Else
            DatumiPrijedlog_Vrati = DatumDo
        End If
    End Function

    ''' <summary>
    ''' The four reference and contract datasets are requested only when JeLiPrviMetod is true,
    ''' while the purchase dataset is requested in every case. Each dataset is written by
    ''' PripremiFajlExporta with a numeric tip, and the written files are then zipped.
    ''' </summary>
    Private Sub IQVIAExporti(uFolder As String)
        lblExportPoruka.Visible = True

        ' A trailing backslash is needed because every file name below is joined to the folder by
        ' plain concatenation.
        If Not uFolder.EndsWith("\") Then uFolder = uFolder & "\"
        ' Repaints so the progress label is visible before the blocking service calls begin.
        Me.Refresh()

        Dim OdDatum As Date = New DateTime(636188256000000000)
        Dim JeLiPrviMetod As Boolean = True

        ' Compares by whole days, so the time of day in either value does not affect the match.
        If DateDiff(DateInterval.Day, OdDatum, deOdDatum.EditValue) = 0 Then 'Prvi metod "Supplier_FZO" "Products_FZO" "Customer_FZO" 
            JeLiPrviMetod = True
        End If

        ' Credentials come from the global auto-login settings, and the endpoint address is
        ' resolved at run time by service name rather than taken from configuration.
        Dim client As New LineWin.CloudRMServisi8.CloudRMServisi8Client()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi8"))

        Dim ds = New DataSet("IQVIA")

        Try
            ' Tip 0 to 4 select the file letters I, P, C, E and D, and A and X. A call that
            ' returns Nothing or has no tables writes no file for that tip.
            If JeLiPrviMetod Then
                ds = client.Supplier_FZO(gFirmaGUID)
                If ds IsNot Nothing Then
                    If ds.Tables.Count > 0 Then
                        PripremiFajlExporta(0, ds, uFolder)
                    End If
                End If

                ds.Clear()
                ds = client.Products_FZO(gFirmaGUID)
                If ds IsNot Nothing Then
                    If ds.Tables.Count > 0 Then
                        PripremiFajlExporta(1, ds, uFolder)
                    End If
                End If

                ds.Clear()
                ds = client.Customer_FZO(gFirmaGUID)
                If ds IsNot Nothing Then
                    If ds.Tables.Count > 0 Then
                        PripremiFajlExporta(2, ds, uFolder)
                    End If
                End If

                ds.Clear()
                ds = client.ContractFile_FZO(gFirmaGUID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue))
                If ds IsNot Nothing Then
                    If ds.Tables.Count > 0 Then
                        PripremiFajlExporta(3, ds, uFolder)
                    End If
                End If

                ds.Clear()
            End If

            ds = client.PurchaseFile_FZO(gFirmaGUID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue))
            If ds IsNot Nothing Then
                If ds.Tables.Count > 0 Then
                    PripremiFajlExporta(4, ds, uFolder)
                End If
            End If

            ds.Clear()
            ' Reached only after every request and file write succeeded. An exception jumps to the
            ' Catch block.
            client.Close()

            ' This suffix is built the same way as in PripremiFajlExporta, from the end date with
            ' a zero-padded month and day. The two must stay identical so the zip step finds the
            ' files just written.
            Dim KoncovkaNaziva As String = ""
            Dim myGodina As String = CStr(Year(CDate(deDoDatum.EditValue)))
            Dim myMjesec As String = CStr(Month(CDate(deDoDatum.EditValue)))
            Dim myDan As String = CStr(DateAndTime.Day(CDate(deDoDatum.EditValue)))
            If myMjesec.Length = 1 Then myMjesec = "0" & myMjesec
            If myDan.Length = 1 Then myDan = "0" & myDan
            KoncovkaNaziva = "MFZZ" & myGodina & myMjesec & myDan & ".txt"

            'Kreiraj Zip Files . . . 

            If JeLiPrviMetod Then
                ' The zip name uses the number of days in the end date's month, not its day. For
                ' example, an end date in month 2 of a year not divisible by 4 gives 28, while the
                ' text files keep the actual day.
                Zip_Files_in_Dir({uFolder & "I" & KoncovkaNaziva, _
                                  uFolder & "P" & KoncovkaNaziva, _
                                  uFolder & "C" & KoncovkaNaziva, _
                                  uFolder & "E" & KoncovkaNaziva, _
                                  uFolder & "D" & KoncovkaNaziva, _
                                  uFolder & "A" & KoncovkaNaziva, _
                                  uFolder & "X" & KoncovkaNaziva}, _
                                 uFolder & "MFZZ" & myGodina & myMjesec & DateTime.DaysInMonth(CInt(myGodina), CInt(myMjesec)) & ".zip")
            Else
                ' When JeLiPrviMetod is false, only the purchase header file (A) and item file (X)
                ' are zipped, matching the single request made in that case.
                Zip_Files_in_Dir({uFolder & "A" & KoncovkaNaziva, _
                                  uFolder & "X" & KoncovkaNaziva}, _
                                 uFolder & "MFZZ" & myGodina & myMjesec & DateTime.DaysInMonth(CInt(myGodina), CInt(myMjesec)) & ".zip")

            End If
            lblExportPoruka.Text = "Gotovo!"
        Catch ex As Exception
            lblExportPoruka.Visible = False
            Call GlobalServiceMessage("UpitnaDatumiForm", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes UTF-8, pipe-delimited text with a header row into putPisanja, which must already end
    ''' in a backslash. Tips 0 to 2 read the first table. Tip 3 and every other value read the
    ''' tables named "Zaglavlja" and "Stavke" and write two files each: E and D for tip 3, A and X
    ''' for the rest.
    ''' </summary>
    Private Sub PripremiFajlExporta(tip As Short, dsSource As DataSet, putPisanja As String)
        'I . . . identy . . .  tip = 0
        'P . . . product . . . tip = 1
        'C . . . customer . . . tip = 2
        'E & D . . . contract . . . tip = 3
        'A & X . . . purchase . . . tip = 4

        Dim myString As New StringBuilder
        Dim myString2 As New StringBuilder
        Dim i As Integer
        Dim relation As DataRelation
        Dim parentCol As DataColumn
        Dim childCol As DataColumn
        Dim prazanString As String = ""

        Dim myGodina As String = CStr(Year(CDate(deDoDatum.EditValue)))
        Dim myMjesec As String = CStr(Month(CDate(deDoDatum.EditValue)))
        Dim myDan As String = CStr(DateAndTime.Day(CDate(deDoDatum.EditValue)))
        If myMjesec.Length = 1 Then myMjesec = "0" & myMjesec
        If myDan.Length = 1 Then myDan = "0" & myDan
        ' A one-digit month or day is padded, so month 3 becomes "03". The resulting name follows
        ' the pattern MFZZ plus year, month and day plus .txt, prefixed by the file letter.
        prazanString = "MFZZ" & myGodina & myMjesec & myDan & ".txt"

        If tip = 0 Then
            myString.AppendLine("DIST CODE|DIST NAME|DIST ADDRESS|DIST CITY|DIST ZIP|DIST REG CODE|DIST TAX CODE")
            For i = 0 To dsSource.Tables(0).Rows.Count - 1
                With dsSource.Tables(0)
                    ' Most text fields are upper-cased. The registration and tax codes are
                    ' concatenated as they are.
                    myString.AppendLine(.Rows(i).Item("DIST CODE").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("DIST NAME").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("DIST ADDRESS").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("DIST CITY").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("DIST ZIP").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("DIST REG CODE") & "|" & _
                                        .Rows(i).Item("DIST TAX CODE"))
                End With
            Next
            System.IO.File.WriteAllText(putPisanja & "I" & prazanString, myString.ToString, Encoding.UTF8)
        ElseIf tip = 1 Then 'ARTIKLI
            myString.AppendLine("PRODUCT CODE|PRODUCT NAME|PRODUCT CAT NO|PRODUCT DESCRIPTION|PRODUCT TYPE|PRODUCT TARIF|PRODUCT GROUP|PRODUCT PACKAGING|MANUFACTURER|FOND PRICE")
            For i = 0 To dsSource.Tables(0).Rows.Count - 1
                With dsSource.Tables(0)
                    Dim xOpis As String = .Rows(i).Item("PRODUCT DESCRIPTION").ToString.ToUpper
                    ' Removing line breaks keeps each product on a single output line.
                    xOpis = xOpis.Replace(vbNewLine, String.Empty)
                    xOpis = System.Text.RegularExpressions.Regex.Replace(xOpis, "\t\n\r", String.Empty)

                    myString.AppendLine(.Rows(i).Item("PRODUCT CODE").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("PRODUCT NAME").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("PRODUCT CAT NO").ToString.ToUpper & "|" & _
                                        xOpis & "|" & _
                                        .Rows(i).Item("PRODUCT TYPE").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("PRODUCT TARIF").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("PRODUCT GROUP").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("PRODUCT PACKAGING") & "|" & _
                                        .Rows(i).Item("MANUFACTURER").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("FOND PRICE"))
                End With
            Next
            System.IO.File.WriteAllText(putPisanja & "P" & prazanString, myString.ToString, Encoding.UTF8)
        ElseIf tip = 2 Then 'CUSTOMER
            myString.AppendLine("CUST CODE|CUST NAME|CUST ADDRESS|CUST CITY")
            For i = 0 To dsSource.Tables(0).Rows.Count - 1
                With dsSource.Tables(0)
                    myString.AppendLine(.Rows(i).Item("CUST CODE") & "|" & _
                                        .Rows(i).Item("CUST NAME").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("CUST ADDRESS").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("CUST CITY").ToString.ToUpper)
                End With
            Next
            System.IO.File.WriteAllText(putPisanja & "C" & prazanString, myString.ToString, Encoding.UTF8)

        ElseIf tip = 3 Then '* E & D - dataset . . . "Zaglavlja", "Stavke"

            parentCol = dsSource.Tables("Zaglavlja").Columns("CONTRACT CODE")
            childCol = dsSource.Tables("Stavke").Columns("CONTRACT CODE")
            ' Passing False creates no constraints, so duplicate header codes or items without a
            ' matching header do not throw when the relation is added.
            relation = New DataRelation("ZagSta", parentCol, childCol, False)
            dsSource.Relations.Add(relation)

            myString.AppendLine("CONTRACT CODE|CONTRACT NUMBER|CONTRACT DATE|CONTRACT TITLE|CONTRACT DESCRIPTION|CONTRACT END DATE|CONTRACT STATUS|DIST CODE|CONTRACT VALUE")
            myString2.AppendLine("ITEM ID|CONTRACT CODE|PRODUCT CODE|ITEM QUANTITY|ITEM WHS PRICE|ITEM RET PRICE|ITEM LOT")

            For i = 0 To dsSource.Tables("Zaglavlja").Rows.Count - 1
                With dsSource.Tables("Zaglavlja")
                    myString.AppendLine(.Rows(i).Item("CONTRACT CODE") & "|" & _
                                        .Rows(i).Item("CONTRACT NUMBER").ToString.ToUpper & "|" & _
                                        PripremiDatum(.Rows(i).Item("CONTRACT DATE")) & "|" & _
                                        .Rows(i).Item("CONTRACT TITLE").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("CONTRACT DESCRIPTION").ToString.ToUpper & "|" & _
                                        PripremiDatum(.Rows(i).Item("CONTRACT END DATE")) & "|" & _
                                        .Rows(i).Item("CONTRACT STATUS") & "|" & _
                                        .Rows(i).Item("DIST CODE").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("CONTRACT VALUE"))
                    ' Items are written right after their own header, so the D file follows header
                    ' order. Items whose code matches no header are never written.
                    Dim CRows As DataRow() = dsSource.Tables("Zaglavlja").Rows(i).GetChildRows(relation)
                    Dim cRow As DataRow
                    For Each cRow In CRows
                        myString2.AppendLine(cRow("ITEM ID") & "|" & _
                                     cRow("CONTRACT CODE") & "|" & _
                                     cRow("PRODUCT CODE") & "|" & _
                                     cRow("ITEM QUANTITY") & "|" & _
                                     cRow("ITEM WHS PRICE") & "|" & _
                                     cRow("ITEM RET PRICE") & "|" & _
                                     PrazanStringNA(cRow("ITEM LOT")))
                    Next

                End With
            Next i

            System.IO.File.WriteAllText(putPisanja & "E" & prazanString, myString.ToString, Encoding.UTF8)
            System.IO.File.WriteAllText(putPisanja & "D" & prazanString, myString2.ToString, Encoding.UTF8)

        Else '* A & X - dataset . . . "Zaglavlja", "Stavke"

            ' Same header/item pairing as tip 3, keyed on PURCHASE CODE instead of CONTRACT CODE.
            parentCol = dsSource.Tables("Zaglavlja").Columns("PURCHASE CODE")
            childCol = dsSource.Tables("Stavke").Columns("PURCHASE CODE")
            relation = New DataRelation("ZagSta", parentCol, childCol, False)
            dsSource.Relations.Add(relation)

            myString.AppendLine("PURCHASE CODE|PURCHASE NUMBER|DIST CODE|CUST CODE|CONTRACT CODE|PURCHASE DATE")
            ' The header names the discount column "PURCHASE DISCOUNT %", while the value comes
            ' from the column named "PURCHASE DISCOUNT".
            myString2.AppendLine("PURCHASE CODE|ITEM ID|PRODUCT CODE|PURCHASE QUANTITY|PURCHASE PRICE|PURCHASE VALUE|PURCHASE DISCOUNT %|PURCHASE DISCOUNT VALUE")


            For i = 0 To dsSource.Tables("Zaglavlja").Rows.Count - 1
                With dsSource.Tables("Zaglavlja")
                    myString.AppendLine(.Rows(i).Item("PURCHASE CODE") & "|" & _
                                        .Rows(i).Item("PURCHASE NUMBER").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("DIST CODE").ToString.ToUpper & "|" & _
                                        .Rows(i).Item("CUST CODE") & "|" & _
                                        .Rows(i).Item("CONTRACT CODE") & "|" & _
                                        PripremiDatum(.Rows(i).Item("PURCHASE DATE")))

                    Dim CRows As DataRow() = dsSource.Tables("Zaglavlja").Rows(i).GetChildRows(relation)
                    Dim cRow As DataRow
                    For Each cRow In CRows
                        myString2.AppendLine(cRow("PURCHASE CODE") & "|" & _
                                     cRow("ITEM ID") & "|" & _
                                     cRow("PRODUCT CODE").ToString.ToUpper & "|" & _
                                     cRow("PURCHASE QUANTITY") & "|" & _
                                     cRow("PURCHASE PRICE") & "|" & _
                                     cRow("PURCHASE VALUE") & "|" & _
                                     cRow("PURCHASE DISCOUNT") & "|" & _
                                     cRow("PURCHASE DISCOUNT VALUE"))
                    Next
                End With
            Next
            System.IO.File.WriteAllText(putPisanja & "A" & prazanString, myString.ToString, Encoding.UTF8)
            System.IO.File.WriteAllText(putPisanja & "X" & prazanString, myString2.ToString, Encoding.UTF8)
        End If
    End Sub

    ''' <summary>
    ''' The value is passed through NullToPrazno before the blank test. A blank or whitespace-only
    ''' value returns upper-case "NULL"; any other value is returned upper-cased.
    ''' </summary>
    Private Function PrazanStringNA(ulaz As String) As String
        If String.IsNullOrWhiteSpace((NullToPrazno(ulaz))) Then
            Return "NULL"
        Else
            Return ulaz.ToUpper
        End If
    End Function

    ''' <summary>
    ''' DBNull returns lower-case "null", unlike the "NULL" from PrazanStringNA. Any other value
    ''' becomes a four-digit year, two-digit month and two-digit day separated by literal dots.
    ''' </summary>
    Private Function PripremiDatum(ulazniDatum As Object) As String
        Dim dateString As String
        Dim myDateFormate As String

        If IsDBNull(ulazniDatum) Then
            Return "null"
        Else
            ' The value goes from date to string and back to a date using the current culture
            ' before formatting.
            dateString = CStr(CDate(ulazniDatum))
            myDateFormate = "yyyy.MM.dd"
        End If

        Return Convert.ToDateTime(dateString).ToString(myDateFormate)
    End Function

    ''' <summary>
    ''' Only mode 1004 reacts here. Choosing option 3 relabels the date fields and moves the start
    ''' to one year before the current end date. Choosing another option restores the labels but
    ''' leaves the dates as they are.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If myPosiljalac = 1004 Then
            If RadioGroup1.EditValue = 3 Then
                lblOdDatum.Text = LR(3199, -1) 'Od mjeseca
                lblDoDatum.Text = LR(104, -1) 'Datum
                deOdDatum.EditValue = DateAdd(DateInterval.Year, -1, deDoDatum.EditValue)
            Else
                lblOdDatum.Text = LR(568, -1)
                lblDoDatum.Text = LR(569, -1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the range to the whole month after the month of the current start date, ignoring the
    ''' end date. Month 12 wraps to month 1 of the next year, and the last day is chosen by the same
    ''' 30/31/February rule used in Load.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim godina As Integer = Year(deOdDatum.EditValue)
        Dim mjesec As Integer = Month(deOdDatum.EditValue)
        If mjesec = 12 Then
            mjesec = 1
            godina += 1
        Else
            mjesec += 1
        End If

        Dim DatumOd As Date = CDate(FormatDateTime(CDate("1/" & CStr(mjesec) & "/" & CStr(godina)), DateFormat.ShortDate))
        Dim DatumDo As Date
        Select Case mjesec
            Case 4, 6, 9, 11 '30
                DatumDo = CDate(FormatDateTime(CDate("30/" & CStr(mjesec) & "/" & CStr(godina)), DateFormat.ShortDate))
            Case 2
                If godina Mod 4 = 0 Then
                    DatumDo = CDate(FormatDateTime(CDate("29/" & CStr(mjesec) & "/" & CStr(godina)), DateFormat.ShortDate))
                Else
                    DatumDo = CDate(FormatDateTime(CDate("28/" & CStr(mjesec) & "/" & CStr(godina)), DateFormat.ShortDate))
                End If
            Case Else
                DatumDo = CDate(FormatDateTime(CDate("31/" & CStr(mjesec) & "/" & CStr(godina)), DateFormat.ShortDate))
        End Select

        ' Both editors receive short-date strings rather than Date values, as in the period combo
        ' handler.
        deOdDatum.EditValue = FormatDateTime(DatumOd, DateFormat.ShortDate)
        deDoDatum.EditValue = FormatDateTime(DatumDo, DateFormat.ShortDate)
    End Sub
End Class
