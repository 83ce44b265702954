' Builds a per-session report of program log entries and shows it in a grid, with an Excel export.
' The caller must set dtAnaliza before the form loads. PopulateGrid filters and sorts those rows
' by the chosen date range and walks them in order. A login opens a session, each matching posting
' event adds to a per-key counter, and each logout writes one row to dtSrc with the user, the
' time, the minutes elapsed and the counters, then zeroes the counters. The period combo uses
' DatumiPrijedlog_Vrati to fill both date editors.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports System
Imports System.Data
Imports System.Data.SqlClient

Public Class Izvještaj
    ''' <summary>
    ''' Load uses this table without a null check, so it must be assigned before the form is shown;
    ''' FormClosing disposes it, so the form treats it as its own from then on.
    ''' </summary>
    Friend dtAnaliza As DataTable
    Private pocetniDatum As DateTime
    Private krajnjiDatum As DateTime
    ''' <summary>
    ''' Raised for the whole of Load so that cboPeriodi_SelectedIndexChanged returns at once if it
    ''' fires during setup.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' The position of each entry is the SelectedIndex passed to DatumiPrijedlog_Vrati, so the
    ''' order here must match its Case 0 to Case 7.
    ''' </summary>
    Private nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    ''' <summary>
    ''' Result table bound to the grid; it keeps three fixed columns plus one Integer column per
    ''' posting key found.
    ''' </summary>
    Private dtSrc As DataTable

    Private Sub Izvještaj_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If dtAnaliza IsNot Nothing Then
            dtAnaliza.Dispose()
        End If
        If dtSrc IsNot Nothing Then
            dtSrc.Clear()
            dtSrc.Dispose()
        End If
    End Sub
    Private Sub Izvještaj_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        ' PopulateGrid writes minutes into "Vrijeme" of the filtered copy, which inherits this
        ' column through DataView.ToTable; the check stops a second Load from adding it twice.
        If Not dtAnaliza.Columns.Contains("Vrijeme") Then
            dtAnaliza.Columns.Add("Vrijeme", GetType(Integer))
        End If
        InitSource()
        PopulateCboPeriodi()
        Resursi()
        ' Default range runs from the first day of the current year to today.
        Dim SlijedeciDatum As Date = CDate("1/1/" & Year(Now))
        deOdDatuma.EditValue = FMDT(SlijedeciDatum, DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now(), DateFormat.ShortDate)
        isLoading = False
    End Sub
    Private Sub Resursi()
        lblOdDatuma.Text = LR(568, -1) '"Od datuma"
        lblDoDatuma.Text = LR(569, -1) ' "Do datuma"
    End Sub
    Private Sub InitSource()
        ' Only the fixed columns are created here; key columns are appended during PopulateGrid.
        dtSrc = New DataTable("Podaci")
        dtSrc.Columns.Add("Korisnik", GetType(String))
        dtSrc.Columns.Add("DatumVrijeme", GetType(DateTime))
        dtSrc.Columns.Add("Vrijeme", GetType(Integer))
    End Sub
    ''' <summary>
    ''' Rebuilds dtSrc from dtAnaliza for the range in the two date editors and binds it to the
    ''' grid.
    ''' </summary>
    Private Sub PopulateGrid()
        pocetniDatum = CDate(deOdDatuma.EditValue)
        krajnjiDatum = CDate(deDodatuma.EditValue)

        Dim i As Integer
        Dim StrFilter As String = ""
        Dim dtTemp As New DataTable

        Dim god As Integer
        Dim mj, dan As Integer
        god = Microsoft.VisualBasic.Year(pocetniDatum)
        mj = Microsoft.VisualBasic.Month(pocetniDatum)
        dan = Microsoft.VisualBasic.Day(pocetniDatum)
        Dim dv As New DataView(dtAnaliza)

        ' Invariant-culture formatting gives the #...# literal a fixed month/day order that
        ' RowFilter accepts; the start is midnight of the first day and the end is 23:59:59 of the
        ' last, so the whole end day is included.
        StrFilter = String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " (LOG_DATUM_VRIJEME >=#{0}#)", New Date(god, mj, dan, 0, 0, 0))
        god = Microsoft.VisualBasic.Year(krajnjiDatum)
        mj = Microsoft.VisualBasic.Month(krajnjiDatum)
        dan = Microsoft.VisualBasic.Day(krajnjiDatum)

        StrFilter = StrFilter + String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " AND (LOG_DATUM_VRIJEME <=#{0}#)", New Date(god, mj, dan, 23, 59, 59))
        dv.RowFilter = StrFilter
        ' Sorting by user, then time, puts each user's login before their logout, and the pairing
        ' in the loop relies on that order.
        dv.Sort = "LOG_USERID,LOG_DATUM_VRIJEME"
        dtTemp = dv.ToTable
        ' Each run shows only the sessions of the selected range.
        dtSrc.Clear()

        Dim PocVrijeme As DateTime
        Dim DrugiRow As DataRow
        Dim KrajVrijeme As DateTime
        Dim MinutaEvid As Long
        Dim PocKorisnik As String = Nothing

        'Punim Listu Nalog - Vrijeme
        Dim kol As New colDogadjaji
        Dim JedanDogadjaj As clsJedanDogadjaj

        Dim pozicija As Integer
        Dim pocetnaAnal As String
        Dim pozicija_tacka As Integer
        Dim sPk_Nalog_Key As String

        Dim jednoS As clsJedanDogadjaj

        ' Only three kinds of event are handled, two by exact text and one by prefix; every other
        ' row is skipped.
        For i = 0 To dtTemp.Rows.Count - 1
            If dtTemp.Rows(i).Item("LOG_EVENT") = "Prijava u Program" Then
                ' A second login before a logout overwrites the start time and user, so minutes
                ' are counted from the latest login.
                PocVrijeme = dtTemp.Rows(i).Item("LOG_DATUM_VRIJEME")
                PocKorisnik = dtTemp.Rows(i).Item("LOG_USERID").ToString
            ElseIf dtTemp.Rows(i).Item("LOG_EVENT").ToString.StartsWith("Proknjizen nalog Glavne Knjige") Then

                ' For a text such as "Proknjizen nalog Glavne Knjige: 12 - x", the colon is found,
                ' Substring(pozicija + 2) skips the colon and one space to give "12 - x", the cut
                ' at "-" leaves "12 ", and Trim gives the key "VN_12". Without a colon or a dash
                ' the row adds nothing.
                pozicija = dtTemp.Rows(i).Item("LOG_EVENT").ToString.IndexOf(":")
                If pozicija <> -1 Then

                    pocetnaAnal = dtTemp.Rows(i).Item("LOG_EVENT").ToString.Substring(pozicija + 2)
                    pozicija_tacka = pocetnaAnal.IndexOf("-")
                    If pozicija_tacka <> -1 Then
                        pocetnaAnal = pocetnaAnal.Substring(0, pozicija_tacka)
                        sPk_Nalog_Key = "VN_" + pocetnaAnal.Trim
                        JedanDogadjaj = New clsJedanDogadjaj
                        JedanDogadjaj.Nalog = sPk_Nalog_Key
                        JedanDogadjaj.UkupnoNaloga = 1
                        ' A repeated key increments the stored entry, and the new JedanDogadjaj
                        ' built above is dropped.
                        If kol.Contains(sPk_Nalog_Key) Then
                            jednoS = kol(sPk_Nalog_Key)
                            jednoS.UkupnoNaloga += 1
                        Else
                            kol.Add(JedanDogadjaj, sPk_Nalog_Key)
                        End If
                    End If
                End If

            ElseIf dtTemp.Rows(i).Item("LOG_EVENT") = "Odjava iz Programa" Then
                KrajVrijeme = dtTemp.Rows(i).Item("LOG_DATUM_VRIJEME")
                ' DateDiff counts minute boundaries crossed, so 10:59:50 to 11:00:10 gives 1.
                ' A logout with no earlier login of the same user in the range counts as 0 minutes.
                If String.Equals(PocKorisnik, dtTemp.Rows(i).Item("LOG_USERID").ToString) Then
                    MinutaEvid = DateDiff(DateInterval.Minute, PocVrijeme, KrajVrijeme)
                Else
                    MinutaEvid = 0
                End If
                ' The minutes are stored on the filtered copy too; that copy goes no further than
                ' AcceptChanges.
                dtTemp.Rows(i).Item("Vrijeme") = MinutaEvid
                If kol.Count > 0 Then
                    For Each jednoS In kol
                        ' Every key seen so far gets a column before the row is built, so the name
                        ' lookups below cannot miss. Columns are only ever added, so after
                        ' dtSrc.Clear, columns from earlier runs stay and remain empty in rows
                        ' whose key was not seen.
                        If Not dtSrc.Columns.Contains(jednoS.Nalog) Then
                            dtSrc.Columns.Add(jednoS.Nalog, GetType(Integer))
                        End If
                    Next
                End If

                ' Exactly one output row is written per logout.
                DrugiRow = dtSrc.NewRow
                DrugiRow.Item("Korisnik") = dtTemp.Rows(i).Item("LOG_USERID")
                DrugiRow.Item("DatumVrijeme") = dtTemp.Rows(i).Item("LOG_DATUM_VRIJEME")
                DrugiRow.Item("Vrijeme") = MinutaEvid

                If kol.Count > 0 Then
                    For Each jednoS In kol
                        DrugiRow.Item(jednoS.Nalog) = jednoS.UkupnoNaloga
                    Next
                End If

                dtSrc.Rows.Add(DrugiRow)

                ' Entries stay in kol after a logout with their count reset, so later rows show 0
                ' for a key that had no posting in their session, and the counts stay per session.
                If kol.Count > 0 Then
                    For Each jednoS In kol
                        jednoS.UkupnoNaloga = 0
                    Next
                End If

            End If
        Next
        dtTemp.AcceptChanges()
        GControl.DataSource = dtSrc
    End Sub

    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each S As String In nizPerioda
            cboPeriodi.Properties.Items.Add(S)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isLoading Then Exit Sub

        Dim myIndex As Integer = cboPeriodi.SelectedIndex
        ' Both calls use the same index: argument 1 = 0 returns the start date, and any other
        ' value returns the end date.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 1), DateFormat.ShortDate)
        btnReport.Focus()
    End Sub

    ''' <summary>
    ''' Returns one bound of a suggested period. Both bounds are computed on every call, and Koji
    ''' chooses which one comes back. The strings are built day first and read by CDate with the
    ''' current culture's date order. FormatDateTime returns a string that is turned back into a
    ''' Date on assignment, so each result is a date at midnight. An index outside 0 to 7 leaves
    ''' both bounds at the default Date value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(MyIndex As Integer, Koji As Integer) As Date
        Dim Vrati As Date
        Dim DatumOd As Date
        Dim DatumDo As Date
        Dim GOD As Integer = Year(Now)
        Dim MJ As Integer = Month(Now)

        Select Case MyIndex
            Case 0
                ' TEKUĆI MJESEC
                DatumOd = FormatDateTime(CDate("1/" & MJ & "/" & GOD), DateFormat.ShortDate)
                ' The month length comes from the month number; for month 2, a year divisible by 4
                ' gives day 29 and any other year gives day 28.
                Select Case MJ
                    Case 1, 3, 5, 7, 8, 10, 12
                        DatumDo = FormatDateTime(CDate("31/" & MJ & "/" & GOD), DateFormat.ShortDate)
                    Case 4, 6, 9, 11
                        DatumDo = FormatDateTime(CDate("30/" & MJ & "/" & GOD), DateFormat.ShortDate)
                    Case 2
                        If GOD Mod 4 = 0 Then
                            ' PRIJEDLOG: GODINA JE PRIJESTUPNA
                            DatumDo = FormatDateTime(CDate("29/" & MJ & "/" & GOD), DateFormat.ShortDate)
                        Else
                            ' PRIJEDLOG: GODINA NIJE PRIJESTUPNA
                            DatumDo = FormatDateTime(CDate("28/" & MJ & "/" & GOD), DateFormat.ShortDate)
                        End If
                End Select
            Case 1
                ' TEKUĆA GODINA
                DatumOd = CDate("01/01/" & Year(Now))
                DatumOd = FormatDateTime(DatumOd, DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 2
                ' PRETHODNI MJESEC
                If MJ = 1 Then
                    MJ = 12
                    GOD = GOD - 1
                Else
                    MJ = MJ - 1
                End If
                DatumOd = FormatDateTime(CDate("1/" & MJ & "/" & GOD), DateFormat.ShortDate)
                Select Case MJ
                    Case 1, 3, 5, 7, 8, 10, 12
                        DatumDo = FormatDateTime(CDate("31/" & MJ & "/" & GOD), DateFormat.ShortDate)
                    Case 4, 6, 9, 11
                        DatumDo = FormatDateTime(CDate("30/" & MJ & "/" & GOD), DateFormat.ShortDate)
                    Case 2
                        If GOD Mod 4 = 0 Then
                            ' PRIJEDLOG: GODINA JE PRIJESTUPNA
                            DatumDo = FormatDateTime(CDate("29/" & MJ & "/" & GOD), DateFormat.ShortDate)
                        Else
                            ' PRIJEDLOG: GODINA NIJE PRIJESTUPNA
                            DatumDo = FormatDateTime(CDate("28/" & MJ & "/" & GOD), DateFormat.ShortDate)
                        End If
                End Select
            Case 3
                ' PRETHODNA GODINA
                DatumOd = FormatDateTime(CDate("1/1/" & GOD - 1), DateFormat.ShortDate)
                DatumDo = FormatDateTime(CDate("31/12/" & GOD - 1), DateFormat.ShortDate)
            Case 4
                ' OD POČETKA: 1.1.2009.-
                DatumOd = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 5
                ' OD POČETKA: 1.1.2009.-PRETHODNA GODINA
                DatumOd = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                DatumDo = FormatDateTime(CDate("31/12/" & GOD - 1), DateFormat.ShortDate)
            Case 6
                ' KVARTAL
                Select Case MJ
                    Case 1, 2, 3 ' PRVI
                        DatumOd = FormatDateTime(CDate("1/1/" & GOD), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("31/3/" & GOD), DateFormat.ShortDate)
                    Case 4, 5, 6 ' DRUGI
                        DatumOd = FormatDateTime(CDate("1/4/" & GOD), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("30/6/" & GOD), DateFormat.ShortDate)
                    Case 7, 8, 9 ' TREČI
                        DatumOd = FormatDateTime(CDate("1/7/" & GOD), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("30/9/" & GOD), DateFormat.ShortDate)
                    Case 10, 11, 12 ' ČETVRTI
                        DatumOd = FormatDateTime(CDate("1/10/" & GOD), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("31/12/" & GOD), DateFormat.ShortDate)
                End Select
            Case 7
                ' PRETHODNI KVARTAL
                Select Case MJ
                    Case 1, 2, 3 ' PRVI
                        DatumOd = FormatDateTime(CDate("1/10/" & GOD - 1), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("31/12/" & GOD - 1), DateFormat.ShortDate)
                    Case 4, 5, 6 ' DRUGI
                        DatumOd = FormatDateTime(CDate("1/1/" & GOD), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("31/3/" & GOD), DateFormat.ShortDate)
                    Case 7, 8, 9 ' TREČI
                        DatumOd = FormatDateTime(CDate("1/4/" & GOD), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("30/6/" & GOD), DateFormat.ShortDate)
                    Case 10, 11, 12 ' ČETVRTI
                        DatumOd = FormatDateTime(CDate("1/7/" & GOD), DateFormat.ShortDate)
                        DatumDo = FormatDateTime(CDate("30/9/" & GOD), DateFormat.ShortDate)
                End Select
        End Select

        If Koji = 0 Then
            Vrati = DatumOd
        Else
            Vrati = DatumDo
        End If
        Return Vrati
    End Function

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' Nothing is bound before the first report, so export does nothing until then.
        If GControl.DataSource Is Nothing Then
            Exit Sub
        End If
        Dim dtTemp As New DataTable
        ' Copy gives the export form its own table, which later report runs that clear dtSrc do
        ' not touch.
        dtTemp = DirectCast(GControl.DataSource, DataTable).Copy
        Dim Izvjestaj_frm As New ExportToExcelForm
        Izvjestaj_frm.myFileName = "Export_Dogadjaji"
        Izvjestaj_frm.inDT = dtTemp
        Izvjestaj_frm.Show()
    End Sub

End Class
