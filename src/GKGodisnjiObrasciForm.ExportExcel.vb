' Fills the Import worksheet of the form's spreadsheet with year-end balances and the form's
' header fields. ExportExcelDevExpress gets a DataSet from
' classGKDnevni.GodisnjiObrasci_ExcelPriprema for the chosen period and keys its tables so rows
' can be looked up by account code. It then walks every three-digit and every four-digit code and
' writes their balances into fixed columns. After that it copies the form's fields into cells G1
' to V28, one character per cell for numeric codes, and adds the NETO, KontaVode and Radnici
' totals below them. The other handlers each make a single call, except Load, which also sets the
' caption.
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

Partial Public Class GKGodisnjiObrasciForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False after a warning when the flag is off or the workbook has no worksheet named
    ''' Import; otherwise it writes every value and returns True. An exception raised while filling
    ''' cells is not caught here: it leaves the method once the Finally block has ended the batch
    ''' update.
    ''' </summary>
    Private Function ExportExcelDevExpress() As Boolean
        ' Form-level flag guard: when it is False, the same warning as for a missing sheet is
        ' shown and the spreadsheet is not touched.
        If ucitaoExcel = False Then
            WarningMessage(LR(2347, -1))
            Return False
        End If
        Dim ds As New DataSet()
        Dim Sheet1 As Worksheet
        ' Looking up a worksheet by a name the workbook does not have throws, so the Catch turns a
        ' template without an Import sheet into the warning and a False result.
        Try
            Sheet1 = ExcelGO.Document.Worksheets("Import")
        Catch ex As Exception
            WarningMessage(LR(2347, -1))
            Return False
        End Try
        ' Making Import the active sheet means its filled cells are the ones on screen when the
        ' export finishes.
        ExcelGO.Document.Worksheets.ActiveWorksheet = Sheet1
        ' The period bounds and the text of txtKontaVodaNepogoda go to the data layer. The first
        ' returned table is searched by SINTETIKA and read for D and P columns; an optional second
        ' table supplies DP and PP, and the named tables are checked below.
        ds = classGKDnevni.GodisnjiObrasci_ExcelPriprema(dePeriodOd.EditValue, dePeriodDo.EditValue, txtKontaVodaNepogoda.Text)
        ' postojePGP, POK4Preth and POK4Tek record whether a table has rows and was given a
        ' primary key. FF3 and FF4 record whether a total row has a non-null NETO. The loops and
        ' blocks below test these flags instead of re-checking the tables.
        Dim postojePGP As Boolean = False
        Dim POK4Preth As Boolean = False
        Dim POK4Tek As Boolean = False
        Dim Iznos As Decimal = 0
        Dim IznosPG As Decimal = 0
        Dim row As DataRow
        Dim Konto As String
        Dim IznosD As Decimal = 0
        Dim PIznosD As Decimal = 0
        Dim pom3 As Decimal = 0

        Dim FF3 As Boolean = False
        Dim FF4 As Boolean = False
        If ds IsNot Nothing Then
            If ds.Tables.Count > 0 Then
                ' DataRowCollection.Find needs a primary key, so each table the loops search is
                ' keyed first; calling Find on a table without one throws.
                ds.Tables(0).PrimaryKey = New DataColumn() {ds.Tables(0).Columns("SINTETIKA")}
            End If
        End If
        ' The second table is optional. It is keyed and used for column C only when it has rows,
        ' so a missing or empty table leaves column C untouched.
        If ds.Tables.Count >= 2 Then
            If ds.Tables(1).Rows.Count > 0 Then
                postojePGP = True
                ds.Tables(1).PrimaryKey = New DataColumn() {ds.Tables(1).Columns("SINTETIKA")}
            End If
        End If
        ' The four-digit tables are looked up by name and keyed on ANALITIKA rather than
        ' SINTETIKA.
        If ds.Tables.Contains("TekGod4") Then
            If ds.Tables("TekGod4").Rows.Count > 0 Then
                ds.Tables("TekGod4").PrimaryKey = New DataColumn() {ds.Tables("TekGod4").Columns("ANALITIKA")}
                POK4Tek = True
            End If
        End If
        If ds.Tables.Contains("PretGod4") Then
            If ds.Tables("PretGod4").Rows.Count > 0 Then
                ds.Tables("PretGod4").PrimaryKey = New DataColumn() {ds.Tables("PretGod4").Columns("ANALITIKA")}
                POK4Preth = True
            End If
        End If
        ' FF3 is set only when the row exists and its NETO is not DBNull; the other three columns
        ' of that row are later read without their own null check.
        If ds.Tables.Contains("ZbirnaKesaTekuca") Then
            If ds.Tables("ZbirnaKesaTekuca").Rows.Count > 0 Then
                If Not IsDBNull(ds.Tables("ZbirnaKesaTekuca").Rows(0)("NETO")) Then
                    FF3 = True
                End If
            End If
        End If
        If ds.Tables.Contains("ZbirnaKesaPreth") Then
            If ds.Tables("ZbirnaKesaPreth").Rows.Count > 0 Then
                If Not IsDBNull(ds.Tables("ZbirnaKesaPreth").Rows(0)("NETO")) Then
                    FF4 = True
                End If
            End If
        End If
        ' The bar takes one step per account code in both loops, plus one after each header
        ' section.
        ProgressBar.Visible = True
        ProgressBar.EditValue = 0
        ProgressBar.Refresh()
        ' Paired with EndUpdate in the Finally block at the end of the method.
        ExcelGO.BeginUpdate()
        Try
        ' One pass per three-digit code, 000 through 999. Code i goes to sheet row 1 + i, so 000
        ' lands in A1 and 999 in A1000.
        For i = 0 To 999
            Konto = i
            ' Left-pads with zeros to three characters. For i = 7, Konto is "7" and Left("000", 2)
            ' is "00", giving "007". For i = 42 the result is "042", and 999 gets no padding.
            Konto = Strings.Left("000", 3 - Konto.Length) + Konto
            ' Column C holds DP minus PP for the code, or 0 when the code has no row. IznosPG
            ' keeps that value for the column B sum below; without a second table it stays at its
            ' initial 0.
            If postojePGP = True Then
                row = ds.Tables(1).Rows.Find(Konto)
                If row Is Nothing Then
                    IznosPG = 0
                Else
                    IznosD = row("DP")
                    PIznosD = row("PP")
                    IznosPG = IznosD - PIznosD
                End If
                ' Each amount passes through FMDec with 0 and then with 2 before it is stored.
                ' Every amount in both loops is handled this way.
                pom3 = FMDec(IznosPG, 0)
                Sheet1.Cells("C" & (1 + i).ToString).Value = FMDec(pom3, 2)
            End If
            ' A code missing from the first table counts as 0, so every code from 000 to 999 gets
            ' a row even with no postings.
            row = ds.Tables(0).Rows.Find(Konto)
            If row Is Nothing Then
                Iznos = 0
            Else
                IznosD = row("D")
                PIznosD = row("P")
                Iznos = IznosD - PIznosD
            End If
            pom3 = FMDec(Iznos, 0)
            Sheet1.Cells("A" & (1 + i).ToString).Value = Konto
            ' Codes starting with 5 or 6 get only the current balance in column B; all others get
            ' current plus prior-year. Example: code 100 with D 500, P 200, DP 100 and PP 40 gives
            ' 300 + 60 = 360, while code 500 with the same figures gives 300.
            If Konto.Substring(0, 1) = "5" Or Konto.Substring(0, 1) = "6" Then
                Sheet1.Cells("B" & (1 + i).ToString).Value = FMDec(pom3, 2)
            Else
                pom3 = FMDec(Iznos + IznosPG, 0)
                Sheet1.Cells("B" & (1 + i).ToString).Value = FMDec(pom3, 2)
            End If
            ProgressBar.PerformStep()
            ProgressBar.Update()
        Next i
        ' Same walk over four-digit codes 0000 through 9999, written from row 50 down. Code i goes
        ' to row 50 + i, so 0000 is F50 and 9999 is F10049. Columns F, G and H play the roles of
        ' A, B and C.
        For i = 0 To 9999
            IznosPG = 0
            Konto = i
            ' i = 5 pads to "0005", and i = 123 to "0123".
            Konto = Strings.Left("0000", 4 - Konto.Length) + Konto
            If POK4Preth = True Then
                row = ds.Tables("PretGod4").Rows.Find(Konto)
                If row Is Nothing Then
                    IznosPG = 0
                Else
                    IznosD = row("DP")
                    PIznosD = row("PP")
                    IznosPG = IznosD - PIznosD
                End If
                pom3 = FMDec(IznosPG, 0)
                Sheet1.Cells("H" & (50 + i).ToString).Value = FMDec(pom3, 2)
            End If
            ' The If operator evaluates Find only when POK4Tek is True. An unkeyed or empty table
            ' therefore yields Nothing and a 0 balance instead of an exception.
            row = If(POK4Tek, ds.Tables("TekGod4").Rows.Find(Konto), Nothing)
            If row Is Nothing Then
                Iznos = 0
            Else
                IznosD = row("D")
                PIznosD = row("P")
                Iznos = IznosD - PIznosD
            End If
            pom3 = FMDec(Iznos, 0)
            Sheet1.Cells("F" & (50 + i).ToString).Value = Konto
            ' Uses the same class rule as the three-digit block. IznosPG is reset at the start of
            ' each pass and set above only when the prior-year four-digit table has rows.
            If Konto.Substring(0, 1) = "5" Or Konto.Substring(0, 1) = "6" Then
                Sheet1.Cells("G" & (50 + i).ToString).Value = FMDec(pom3, 2)
            Else
                pom3 = FMDec(Iznos + IznosPG, 0)
                Sheet1.Cells("G" & (50 + i).ToString).Value = FMDec(pom3, 2)
            End If
            ProgressBar.PerformStep()
            ProgressBar.Update()
        Next i
        ' txtJIB is split one character per cell from G1 to S1 only when it is numeric and exactly
        ' 13 characters long; otherwise row 1 keeps whatever the template already had.
        If IsNumeric(txtJIB.Text) AndAlso txtJIB.Text.Length = 13 Then
            Sheet1.Cells("G1").Value = txtJIB.Text.Substring(0, 1)
            Sheet1.Cells("H1").Value = txtJIB.Text.Substring(1, 1)
            Sheet1.Cells("I1").Value = txtJIB.Text.Substring(2, 1)
            Sheet1.Cells("J1").Value = txtJIB.Text.Substring(3, 1)
            Sheet1.Cells("K1").Value = txtJIB.Text.Substring(4, 1)
            Sheet1.Cells("L1").Value = txtJIB.Text.Substring(5, 1)
            Sheet1.Cells("M1").Value = txtJIB.Text.Substring(6, 1)
            Sheet1.Cells("N1").Value = txtJIB.Text.Substring(7, 1)
            Sheet1.Cells("O1").Value = txtJIB.Text.Substring(8, 1)
            Sheet1.Cells("P1").Value = txtJIB.Text.Substring(9, 1)
            Sheet1.Cells("Q1").Value = txtJIB.Text.Substring(10, 1)
            Sheet1.Cells("R1").Value = txtJIB.Text.Substring(11, 1)
            Sheet1.Cells("S1").Value = txtJIB.Text.Substring(12, 1)
        End If
        ProgressBar.PerformStep()
        ProgressBar.Update()
        ' txtPIB fills G2 through R2 with twelve characters. Unlike row 1, an invalid value is not
        ' skipped: every cell is set to "0".
        If IsNumeric(txtPIB.Text) AndAlso txtPIB.Text.Length = 12 Then
            Sheet1.Cells("G2").Value = txtPIB.Text.Substring(0, 1)
            Sheet1.Cells("H2").Value = txtPIB.Text.Substring(1, 1)
            Sheet1.Cells("I2").Value = txtPIB.Text.Substring(2, 1)
            Sheet1.Cells("J2").Value = txtPIB.Text.Substring(3, 1)
            Sheet1.Cells("K2").Value = txtPIB.Text.Substring(4, 1)
            Sheet1.Cells("L2").Value = txtPIB.Text.Substring(5, 1)
            Sheet1.Cells("M2").Value = txtPIB.Text.Substring(6, 1)
            Sheet1.Cells("N2").Value = txtPIB.Text.Substring(7, 1)
            Sheet1.Cells("O2").Value = txtPIB.Text.Substring(8, 1)
            Sheet1.Cells("P2").Value = txtPIB.Text.Substring(9, 1)
            Sheet1.Cells("Q2").Value = txtPIB.Text.Substring(10, 1)
            Sheet1.Cells("R2").Value = txtPIB.Text.Substring(11, 1)
        Else
            Sheet1.Cells("G2").Value = "0"
            Sheet1.Cells("H2").Value = "0"
            Sheet1.Cells("I2").Value = "0"
            Sheet1.Cells("J2").Value = "0"
            Sheet1.Cells("K2").Value = "0"
            Sheet1.Cells("L2").Value = "0"
            Sheet1.Cells("M2").Value = "0"
            Sheet1.Cells("N2").Value = "0"
            Sheet1.Cells("O2").Value = "0"
            Sheet1.Cells("P2").Value = "0"
            Sheet1.Cells("Q2").Value = "0"
            Sheet1.Cells("R2").Value = "0"
        End If
        ProgressBar.PerformStep()
        ProgressBar.Update()
        ' Text fields go to column G of rows 3 to 12 as typed, without validation.
        Sheet1.Cells("G3").Value = txtNazivFirme.Text
        ProgressBar.PerformStep()
        ProgressBar.Update()
        Sheet1.Cells("G4").Value = txtOpcinaSjedista.Text
        ProgressBar.PerformStep()
        ProgressBar.Update()
        Sheet1.Cells("G5").Value = txtSjediste.Text
        Sheet1.Cells("G6").Value = txtDatumRegistracije.Text
        Sheet1.Cells("G7").Value = txtSud.Text
        ProgressBar.PerformStep()
        ProgressBar.Update()
        Sheet1.Cells("G8").Value = txtVecinskiVlasnik.Text
        ' FormatNumber with 0 decimals rounds, so 51.6 is written as 52.
        Sheet1.Cells("G9").Value = FormatNumber(cePostoKapitala.EditValue, 0)
        Sheet1.Cells("G10").Value = txtDirektor.Text
        Sheet1.Cells("G11").Value = txtDjelatnost.Text
        ProgressBar.PerformStep()
        ProgressBar.Update()
        Sheet1.Cells("G12").Value = txtKantonalniPU.Text
        ' G13 holds only the day and month of the start date with trailing dots, so 1 January
        ' gives "1.1.". H13 holds the end date in the culture's short date format, and G15 holds
        ' its year.
        Sheet1.Cells("G13").Value = DateAndTime.Day(dePeriodOd.EditValue) & "." & Month(dePeriodOd.EditValue) & "."
        Sheet1.Cells("H13").Value = FormatDateTime(dePeriodDo.EditValue, DateFormat.ShortDate)
        Sheet1.Cells("G14").Value = txtBrojPJ.Text
        ProgressBar.PerformStep()
        ProgressBar.Update()
        Sheet1.Cells("G15").Value = Year(dePeriodDo.EditValue)

        Dim pomStr As String
        pomStr = txtSifraDjelatnosti.Text
        pomStr = pomStr.Replace(".", "")
        ' Dots are removed first. "47.11" becomes "4711" and fills G16 to J16, while "01.110"
        ' becomes "01110" and fills G16 to K16. A code longer than five digits matches no Case and
        ' writes nothing.
        If IsNumeric(pomStr) AndAlso pomStr.Length >= 4 Then
            Select Case pomStr.Length
                Case 4
                    Sheet1.Cells("G16").Value = pomStr.Substring(0, 1)
                    Sheet1.Cells("H16").Value = pomStr.Substring(1, 1)
                    Sheet1.Cells("I16").Value = pomStr.Substring(2, 1)
                    Sheet1.Cells("J16").Value = pomStr.Substring(3, 1)
                Case 5
                    Sheet1.Cells("G16").Value = pomStr.Substring(0, 1)
                    Sheet1.Cells("H16").Value = pomStr.Substring(1, 1)
                    Sheet1.Cells("I16").Value = pomStr.Substring(2, 1)
                    Sheet1.Cells("J16").Value = pomStr.Substring(3, 1)
                    Sheet1.Cells("K16").Value = pomStr.Substring(4, 1)
            End Select

        End If
        ' Three digits go to G17, H17 and I17; any other length leaves the row as it was.
        If IsNumeric(txtSifraOpcine.Text) AndAlso txtSifraOpcine.Text.Length = 3 Then
            Sheet1.Cells("G17").Value = txtSifraOpcine.Text.Substring(0, 1)
            Sheet1.Cells("H17").Value = txtSifraOpcine.Text.Substring(1, 1)
            Sheet1.Cells("I17").Value = txtSifraOpcine.Text.Substring(2, 1)
        End If

        ' txtBanka1 is always written and never cleared. Its 16-digit txtRacun1 fills G19 through
        ' V19 only when numeric and exactly 16 long.
        Sheet1.Cells("G18").Value = txtBanka1.Text
        If IsNumeric(txtRacun1.Text) AndAlso txtRacun1.Text.Length = 16 Then
            Sheet1.Cells("G19").Value = txtRacun1.Text.Substring(0, 1)
            Sheet1.Cells("H19").Value = txtRacun1.Text.Substring(1, 1)
            Sheet1.Cells("I19").Value = txtRacun1.Text.Substring(2, 1)
            Sheet1.Cells("J19").Value = txtRacun1.Text.Substring(3, 1)
            Sheet1.Cells("K19").Value = txtRacun1.Text.Substring(4, 1)
            Sheet1.Cells("L19").Value = txtRacun1.Text.Substring(5, 1)
            Sheet1.Cells("M19").Value = txtRacun1.Text.Substring(6, 1)
            Sheet1.Cells("N19").Value = txtRacun1.Text.Substring(7, 1)
            Sheet1.Cells("O19").Value = txtRacun1.Text.Substring(8, 1)
            Sheet1.Cells("P19").Value = txtRacun1.Text.Substring(9, 1)
            Sheet1.Cells("Q19").Value = txtRacun1.Text.Substring(10, 1)
            Sheet1.Cells("R19").Value = txtRacun1.Text.Substring(11, 1)
            Sheet1.Cells("S19").Value = txtRacun1.Text.Substring(12, 1)
            Sheet1.Cells("T19").Value = txtRacun1.Text.Substring(13, 1)
            Sheet1.Cells("U19").Value = txtRacun1.Text.Substring(14, 1)
            Sheet1.Cells("V19").Value = txtRacun1.Text.Substring(15, 1)
        End If
        ProgressBar.PerformStep()
        ProgressBar.Update()
        ' For the second and third entries, a blank name clears the name cell and all 16 account
        ' cells. When the name is present but the account is not 16 digits, the name is written
        ' and the account cells are left unchanged.
        If txtBanka2.Text <> "" Then
            Sheet1.Cells("G20").Value = txtBanka2.Text
            If IsNumeric(txtRacun2.Text) AndAlso txtRacun2.Text.Length = 16 Then
                Sheet1.Cells("G21").Value = txtRacun2.Text.Substring(0, 1)
                Sheet1.Cells("H21").Value = txtRacun2.Text.Substring(1, 1)
                Sheet1.Cells("I21").Value = txtRacun2.Text.Substring(2, 1)
                Sheet1.Cells("J21").Value = txtRacun2.Text.Substring(3, 1)
                Sheet1.Cells("K21").Value = txtRacun2.Text.Substring(4, 1)
                Sheet1.Cells("L21").Value = txtRacun2.Text.Substring(5, 1)
                Sheet1.Cells("M21").Value = txtRacun2.Text.Substring(6, 1)
                Sheet1.Cells("N21").Value = txtRacun2.Text.Substring(7, 1)
                Sheet1.Cells("O21").Value = txtRacun2.Text.Substring(8, 1)
                Sheet1.Cells("P21").Value = txtRacun2.Text.Substring(9, 1)
                Sheet1.Cells("Q21").Value = txtRacun2.Text.Substring(10, 1)
                Sheet1.Cells("R21").Value = txtRacun2.Text.Substring(11, 1)
                Sheet1.Cells("S21").Value = txtRacun2.Text.Substring(12, 1)
                Sheet1.Cells("T21").Value = txtRacun2.Text.Substring(13, 1)
                Sheet1.Cells("U21").Value = txtRacun2.Text.Substring(14, 1)
                Sheet1.Cells("V21").Value = txtRacun2.Text.Substring(15, 1)
            End If
        Else
            Sheet1.Cells("G20").Value = ""
            Sheet1.Cells("G21").Value = ""
            Sheet1.Cells("H21").Value = ""
            Sheet1.Cells("I21").Value = ""
            Sheet1.Cells("J21").Value = ""
            Sheet1.Cells("K21").Value = ""
            Sheet1.Cells("L21").Value = ""
            Sheet1.Cells("M21").Value = ""
            Sheet1.Cells("N21").Value = ""
            Sheet1.Cells("O21").Value = ""
            Sheet1.Cells("P21").Value = ""
            Sheet1.Cells("Q21").Value = ""
            Sheet1.Cells("R21").Value = ""
            Sheet1.Cells("S21").Value = ""
            Sheet1.Cells("T21").Value = ""
            Sheet1.Cells("U21").Value = ""
            Sheet1.Cells("V21").Value = ""
        End If
        If txtBanka3.Text <> "" Then
            Sheet1.Cells("G22").Value = txtBanka3.Text
            If IsNumeric(txtRacun3.Text) AndAlso txtRacun3.Text.Length = 16 Then
                Sheet1.Cells("G23").Value = txtRacun3.Text.Substring(0, 1)
                Sheet1.Cells("H23").Value = txtRacun3.Text.Substring(1, 1)
                Sheet1.Cells("I23").Value = txtRacun3.Text.Substring(2, 1)
                Sheet1.Cells("J23").Value = txtRacun3.Text.Substring(3, 1)
                Sheet1.Cells("K23").Value = txtRacun3.Text.Substring(4, 1)
                Sheet1.Cells("L23").Value = txtRacun3.Text.Substring(5, 1)
                Sheet1.Cells("M23").Value = txtRacun3.Text.Substring(6, 1)
                Sheet1.Cells("N23").Value = txtRacun3.Text.Substring(7, 1)
                Sheet1.Cells("O23").Value = txtRacun3.Text.Substring(8, 1)
                Sheet1.Cells("P23").Value = txtRacun3.Text.Substring(9, 1)
                Sheet1.Cells("Q23").Value = txtRacun3.Text.Substring(10, 1)
                Sheet1.Cells("R23").Value = txtRacun3.Text.Substring(11, 1)
                Sheet1.Cells("S23").Value = txtRacun3.Text.Substring(12, 1)
                Sheet1.Cells("T23").Value = txtRacun3.Text.Substring(13, 1)
                Sheet1.Cells("U23").Value = txtRacun3.Text.Substring(14, 1)
                Sheet1.Cells("V23").Value = txtRacun3.Text.Substring(15, 1)
            End If
        Else
            Sheet1.Cells("G22").Value = ""
            Sheet1.Cells("G23").Value = ""
            Sheet1.Cells("H23").Value = ""
            Sheet1.Cells("I23").Value = ""
            Sheet1.Cells("J23").Value = ""
            Sheet1.Cells("K23").Value = ""
            Sheet1.Cells("L23").Value = ""
            Sheet1.Cells("M23").Value = ""
            Sheet1.Cells("N23").Value = ""
            Sheet1.Cells("O23").Value = ""
            Sheet1.Cells("P23").Value = ""
            Sheet1.Cells("Q23").Value = ""
            Sheet1.Cells("R23").Value = ""
            Sheet1.Cells("S23").Value = ""
            Sheet1.Cells("T23").Value = ""
            Sheet1.Cells("U23").Value = ""
            Sheet1.Cells("V23").Value = ""
        End If

        Sheet1.Cells("G24").Value = txtRacunovodja.Text
        Sheet1.Cells("G25").Value = txtAdresaRacunovodje.Text
        Sheet1.Cells("G26").Value = txtBrojDozvole.Text
        Sheet1.Cells("G27").Value = txtTelRacunovodje.Text
        ProgressBar.PerformStep()
        ProgressBar.Update()
        ' Rows 24 to 27 take their text fields as typed. The 13-character value in row 28 follows
        ' the same all-or-nothing rule as row 1.
        If IsNumeric(txtJMBGRacunovodje.Text) AndAlso txtJMBGRacunovodje.Text.Length = 13 Then
            Sheet1.Cells("G28").Value = txtJMBGRacunovodje.Text.Substring(0, 1)
            Sheet1.Cells("H28").Value = txtJMBGRacunovodje.Text.Substring(1, 1)
            Sheet1.Cells("I28").Value = txtJMBGRacunovodje.Text.Substring(2, 1)
            Sheet1.Cells("J28").Value = txtJMBGRacunovodje.Text.Substring(3, 1)
            Sheet1.Cells("K28").Value = txtJMBGRacunovodje.Text.Substring(4, 1)
            Sheet1.Cells("L28").Value = txtJMBGRacunovodje.Text.Substring(5, 1)
            Sheet1.Cells("M28").Value = txtJMBGRacunovodje.Text.Substring(6, 1)
            Sheet1.Cells("N28").Value = txtJMBGRacunovodje.Text.Substring(7, 1)
            Sheet1.Cells("O28").Value = txtJMBGRacunovodje.Text.Substring(8, 1)
            Sheet1.Cells("P28").Value = txtJMBGRacunovodje.Text.Substring(9, 1)
            Sheet1.Cells("Q28").Value = txtJMBGRacunovodje.Text.Substring(10, 1)
            Sheet1.Cells("R28").Value = txtJMBGRacunovodje.Text.Substring(11, 1)
            Sheet1.Cells("S28").Value = txtJMBGRacunovodje.Text.Substring(12, 1)
        End If
        ' Labels in E30 to E33 name the four totals. Column G holds the ZbirnaKesaTekuca values
        ' and K the ZbirnaKesaPreth ones, each with two decimals.
        Sheet1.Cells("E30").Value = "NETO PLAĆA"
        Sheet1.Cells("E31").Value = "Doprinosi F"
        Sheet1.Cells("E32").Value = "Doprinosi R"
        Sheet1.Cells("E33").Value = "POREZ"
        ProgressBar.PerformStep()
        ProgressBar.Update()
        ' When FF3 is False, zeros formatted with two decimals are written instead of leaving the
        ' cells blank.
        If FF3 = True Then
            Sheet1.Cells("G30").Value = FormatNumber(ds.Tables("ZbirnaKesaTekuca").Rows(0)("NETO"), 2)
            Sheet1.Cells("G31").Value = FormatNumber(ds.Tables("ZbirnaKesaTekuca").Rows(0)("DOPRINOSIF"), 2)
            Sheet1.Cells("G32").Value = FormatNumber(ds.Tables("ZbirnaKesaTekuca").Rows(0)("DOPRINOSIR"), 2)
            Sheet1.Cells("G33").Value = FormatNumber(ds.Tables("ZbirnaKesaTekuca").Rows(0)("POREZ"), 2)
        Else
            Sheet1.Cells("G30").Value = FormatNumber(0, 2)
            Sheet1.Cells("G31").Value = FormatNumber(0, 2)
            Sheet1.Cells("G32").Value = FormatNumber(0, 2)
            Sheet1.Cells("G33").Value = FormatNumber(0, 2)
        End If
        ProgressBar.PerformStep()
        ProgressBar.Update()
        ' The same rule applies to K30 to K33, driven by FF4.
        If FF4 = True Then
            Sheet1.Cells("K30").Value = FormatNumber(ds.Tables("ZbirnaKesaPreth").Rows(0)("NETO"), 2)
            Sheet1.Cells("K31").Value = FormatNumber(ds.Tables("ZbirnaKesaPreth").Rows(0)("DOPRINOSIF"), 2)
            Sheet1.Cells("K32").Value = FormatNumber(ds.Tables("ZbirnaKesaPreth").Rows(0)("DOPRINOSIR"), 2)
            Sheet1.Cells("K33").Value = FormatNumber(ds.Tables("ZbirnaKesaPreth").Rows(0)("POREZ"), 2)
        Else
            Sheet1.Cells("K30").Value = FormatNumber(0, 2)
            Sheet1.Cells("K31").Value = FormatNumber(0, 2)
            Sheet1.Cells("K32").Value = FormatNumber(0, 2)
            Sheet1.Cells("K33").Value = FormatNumber(0, 2)
        End If
        ProgressBar.PerformStep()
        ProgressBar.Update()
        ' Writes one line per KontaVode row from row 35 on, with GKM_KONTO in column E and the D
        ' amount in column G. The Radnici block is written afterwards, so it overwrites the cells
        ' it shares with the sixth and later rows (row 40 onward).
        If ds.Tables.Contains("KontaVode") Then
            For i = 0 To ds.Tables("KontaVode").Rows.Count - 1
                Sheet1.Cells("E" & (35 + i).ToString).Value = ds.Tables("KontaVode").Rows(i)("GKM_KONTO").ToString
                Sheet1.Cells("G" & (35 + i).ToString).Value = FormatNumber(ds.Tables("KontaVode").Rows(i)("D"), 2)
            Next
        End If
        ' Only the first Radnici row is read. BrRadSati and BrRadMjeseci go to G40 and G41, and
        ' their Preth counterparts to G43 and G44.
        If ds.Tables.Contains("Radnici") Then
            Sheet1.Cells("E40").Value = "PBR Sati"
            Sheet1.Cells("E41").Value = "PBR Mjeseci"
            Sheet1.Cells("G40").Value = FormatNumber(ds.Tables("Radnici").Rows(0)("BrRadSati"), 2)
            Sheet1.Cells("G41").Value = FormatNumber(ds.Tables("Radnici").Rows(0)("BrRadMjeseci"), 2)
            Sheet1.Cells("E43").Value = "PBR Sati Pret"
            Sheet1.Cells("E44").Value = "PBR Mjeseci Pret"
            Sheet1.Cells("G43").Value = FormatNumber(ds.Tables("Radnici").Rows(0)("BrRadSatiPreth"), 2)
            Sheet1.Cells("G44").Value = FormatNumber(ds.Tables("Radnici").Rows(0)("BrRadMjeseciPreth"), 2)
        End If

        ProgressBar.PerformStep()
        ProgressBar.Update()
        Finally
            ' Finally runs even when a cell write throws, so the spreadsheet never stays in update
            ' mode.
            ExcelGO.EndUpdate()
        End Try
        ' Reached only when every write above succeeded.
        Return True
    End Function

    Private Sub GKGodisnjiObrasciForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the caption from myTitile before LoadFields fills the form.
        Me.Text = myTitile
        LoadFields()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        SaveFields()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' The Boolean result is discarded; both failure paths have already shown a warning.
        ExportExcelDevExpress()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' Nothing is saved on close; SaveFields runs only from btnSnimi.
        Me.Close()
    End Sub
End Class
