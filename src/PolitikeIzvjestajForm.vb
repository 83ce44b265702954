' Lets the user pick a date range and a name, then opens a print preview of a report built from
' them. On load the form sets its captions, fills the period list, fetches the names from a remote
' service and sets the default range to the first day of the current month through today. Choosing
' a period fills both date editors through DatumiPrijedlog_Vrati, which converts a list index into
' a start or end date. Printaj checks the inputs, passes both dates and the chosen name to
' RMPolitikeReport, and shows the preview. The isLoading flag stops the period handler from
' overwriting the dates while it is set.
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Net

Public Class PolitikeIzvjestajForm
    ''' <summary>
    ''' Chooses which title Resursi builds: 0 and 1 give the two prefixed titles, and any other
    ''' value gives the third.
    ''' </summary>
    Dim MyPosiljalac As Int16 = 0
    Dim MyTitle As String = ""
    Dim isLoading As Boolean = True

    ''' <summary>
    ''' The order of these labels must match the Case indexes in DatumiPrijedlog_Vrati, because the
    ''' handler passes SelectedIndex straight through. Reordering the list would pair labels with
    ''' the wrong date ranges.
    ''' </summary>
    Dim nizPerioda As String() = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}

#Region "MAIN"
    Private Sub PolitikeIzvjestajForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()

        PopulateCboPeriodi()
        PopulateCBONaziv()

        ' The string is built as day-month-year. For example, month 3 gives "1-3-" followed by the
        ' year, which is the first day of the current month.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        isLoading = False
    End Sub
#End Region

#Region "FUNKCIJE"
    ''' <summary>
    ''' Sets the window title and control captions. It sets isLoading and clears it again at the
    ''' end.
    ''' </summary>
    Private Sub Resursi()
        ' upis teksta
        isLoading = True

        If MyPosiljalac = 0 Then
            MyTitle = LR(1165, -1) & " - " & LR(152, -1) & " " & LR(82, -1)
        ElseIf MyPosiljalac = 1 Then
            MyTitle = LR(1165, -1) & " - " & LR(153, -1) & " " & LR(82, -1)
        Else
            MyTitle = LR(2722, -1) & " " & LR(82, -1)
        End If

        Me.Text = MyTitle

        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
        btnIzlaz.Text = LR(15, 0) 'Izlaz
        btnPrintaj.Text = LR(160, 0)  ' Printaj

        lblNaziv.Text = LR(1289, -1)

        isLoading = False
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        [Close]()
    End Sub
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
    ''' <summary>
    ''' Fetches the list for cboNaziv using gFirmaGUID. On success the client is closed. On any
    ''' failure it is aborted and the method returns early, leaving the combo unbound; a
    ''' WebException goes to GlobalServiceMessage and any other error goes to WarningMessage.
    ''' </summary>
    Private Sub PopulateCBONaziv()
        Dim DS As New DataSet
        Dim MyPolitikBLServices = New CloudSifrarnici2.CloudSifrarnici2Client
        MyPolitikBLServices.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        MyPolitikBLServices.ClientCredentials.UserName.Password = gAutoLoginPassword
        MyPolitikBLServices.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

        With MyPolitikBLServices
            Try
                DS = .Politike_Print_CBONaziv(gFirmaGUID)
                .Close()
            Catch ex As WebException
                .Abort()
                GlobalServiceMessage("PolitikeIzvjestajForm-PopulateCBONaziv", ex.ToString)
                Return
            Catch ex As Exception
                .Abort()
                WarningMessage(ex.ToString)
                Return
            End Try

            ' Both the value and display members are the DM column, so cboNaziv.Text holds the DM
            ' value that Printaj passes to the report. The table is copied so the binding does not
            ' depend on DS, which is disposed below.
            cboNaziv.Properties.DataSource = DS.Tables(0).Copy
            cboNaziv.Properties.ValueMember = "DM"
            cboNaziv.Properties.DisplayMember = "DM"

            Dim lkiNaziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
            cboNaziv.Properties.Columns.Add(lkiNaziv)
            DS.Dispose()
        End With
    End Sub
    ''' <summary>
    ''' Clears the items first so that calling this again does not duplicate the entries.
    ''' </summary>
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()

        For Each per In nizPerioda
            cboPeriodi.Properties.Items.Add(per)
        Next
    End Sub
    ''' <summary>
    ''' Calls DatumiPrijedlog_Vrati twice with the same index, with Koji 0 for the start and 1 for
    ''' the end. Focus then moves to the print button. An index of -1 matches no Case, so both
    ''' editors get the default Date value.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            Dim MyIndex As Integer = cboPeriodi.SelectedIndex
            ' Datumi po polugodistima, kvartalima, mjesecima ...
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 1), DateFormat.ShortDate)
            btnPrintaj.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Computes both bounds for the chosen period and returns only one of them: Koji 0 gives the
    ''' start, and any other value gives the end. Dates are built as day/month/year strings and
    ''' converted back to Date.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(MyIndex As Integer, Koji As Integer) As Date
        Dim Dat As Date
        Dim DatumOd As Date
        Dim DatumDo As Date
        Dim MyYear As Integer = Year(Now)
        Dim MyMonth As Integer = Month(Now)
        Dim PreviousYear As Integer
        Dim PreviousMonth As Integer
        Dim datumOdTXT As String
        Dim datumDoTXT As String

        Select Case MyIndex
            ' Covers the current month. The last day is 30 for months 4, 6, 9 and 11; for month 2
            ' it is 29 when MyYear Mod 4 = 0 and 28 otherwise; it is 31 for every other month. For
            ' example, month 11 ends on day 30.
            Case 0  '"A. " & LR(473)
                DatumOd = FormatDateTime("1/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                Select Case MyMonth

                    Case 4, 6, 9, 11
                        datumDoTXT = "30/" & MyMonth & "/" & MyYear
                        DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)

                    Case 2
                        If MyYear Mod 4 = 0 Then
                            datumDoTXT = "29/" & MyMonth & "/" & MyYear
                            DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)
                        Else
                            datumDoTXT = "28/" & MyMonth & "/" & MyYear
                            DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)
                        End If

                    Case Else
                        datumDoTXT = "31/" & MyMonth & "/" & MyYear
                        DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)

                End Select

            ' Runs from the first day of the current year through today.
            Case 1  '"B. " & LR(471), do sada
                DatumOd = "01/01/" & Year(Now.Date)

                DatumOd = FormatDateTime(DatumOd, DateFormat.ShortDate)

                DatumDo = FormatDateTime(Now, DateFormat.ShortDate)

            ' In month 1 the month rolls back to 12 and the year is decremented. The range then
            ' takes the previous month's first and last day, using the same last-day rule as Case
            ' 0.
            Case 2  '"C. " & LR(2750), prethodni mjesec
                If MyMonth = 1 Then
                    MyMonth = 12
                    MyYear = MyYear - 1
                Else
                    MyMonth = MyMonth - 1
                End If

                DatumOd = FormatDateTime("1/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)

                Select Case MyMonth

                    Case 4, 6, 9, 11
                        datumDoTXT = "30/" & MyMonth & "/" & MyYear
                        DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)

                    Case 2
                        If MyYear Mod 4 = 0 Then
                            datumDoTXT = "29/" & MyMonth & "/" & MyYear
                            DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)
                        Else
                            datumDoTXT = "28/" & MyMonth & "/" & MyYear
                            DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)
                        End If

                    Case Else
                        datumDoTXT = "31/" & MyMonth & "/" & MyYear
                        DatumDo = FormatDateTime(datumDoTXT, DateFormat.ShortDate)

                End Select

            ' Covers the whole previous calendar year, from the first day of month 1 to day 31 of
            ' month 12.
            Case 3  ' "D. " & LR(472), prethodna godina
                DatumOd = FormatDateTime("1/1/" & MyYear - 1, DateFormat.ShortDate)
                DatumDo = FormatDateTime("31/12/" & MyYear - 1, DateFormat.ShortDate)

            ' Runs from the fixed start date written here through today.
            Case 4  '"E. " & LR(2753)
                DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now, DateFormat.ShortDate)

            ' Uses the same fixed start date, but ends on the last day of the previous year.
            Case 5  ' "F. " & LR(2754)
                DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DatumDo = FormatDateTime("31/12/" & MyYear - 1, DateFormat.ShortDate)

            ' Covers the quarter that contains the current month. For example, month 8 gives day 1
            ' of month 7 through day 30 of month 9.
            Case 6  '"G. " & LR(2752), tekuci kvartal
                Select Case MyMonth
                    Case 1, 2, 3
                        DatumOd = FormatDateTime("1/1/" & MyYear, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/3/" & MyYear, DateFormat.ShortDate)

                    Case 4, 5, 6
                        DatumOd = FormatDateTime("1/4/" & MyYear, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/6/" & MyYear, DateFormat.ShortDate)

                    Case 7, 8, 9
                        DatumOd = FormatDateTime("1/7/" & MyYear, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/9/" & MyYear, DateFormat.ShortDate)

                    Case 10, 11, 12
                        DatumOd = FormatDateTime("1/10/" & MyYear, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/12/" & MyYear, DateFormat.ShortDate)
                End Select

            ' Covers the quarter before the current one. In months 1 to 3 this is months 10 to 12
            ' of the previous year.
            Case 7  '"H. " & LR(2751), prethodni kvartal

                Select Case MyMonth
                    Case 1, 2, 3
                        DatumOd = FormatDateTime("1/10/" & MyYear - 1, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/12/" & MyYear - 1, DateFormat.ShortDate)

                    Case 4, 5, 6
                        DatumOd = FormatDateTime("1/1/" & MyYear, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("31/3/" & MyYear, DateFormat.ShortDate)

                    Case 7, 8, 9
                        DatumOd = FormatDateTime("1/4/" & MyYear, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/6/" & MyYear, DateFormat.ShortDate)

                    Case 10, 11, 12
                        DatumOd = FormatDateTime("1/7/" & MyYear, DateFormat.ShortDate)
                        DatumDo = FormatDateTime("30/9/" & MyYear, DateFormat.ShortDate)
                End Select

        End Select

        ' pocetni ili krajnji datum
        If Koji = 0 Then
            Dat = DatumOd
        Else
            Dat = DatumDo
        End If

        Return Dat
    End Function
    ''' <summary>
    ''' Blank date editors are refilled with the same defaults used on load. An empty name shows a
    ''' warning and stops before any report is built. Otherwise the report receives both dates
    ''' converted with CDate and the name text, and opens in a ribbon preview.
    ''' </summary>
    Private Sub Printaj()
        ' provjera da li su postavljeni datumi
        If deOdDatuma.Text = "" Then deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        If deDodatuma.Text = "" Then deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        If cboNaziv.Text = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim Izvjestaj As XtraReport = New RMPolitikeReport(CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), cboNaziv.Text)
        Dim tool = New ReportPrintTool(Izvjestaj, False)
        tool.ShowRibbonPreview()
    End Sub

#End Region

End Class
