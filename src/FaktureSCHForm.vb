' Lets the user view, edit and save a recurring schedule for one invoice, shown as DevExpress
' recurrence controls and stored through classFaktureScheduler as a pipe-separated record of
' numeric codes. On load the form fetches any existing job for _fakturaID, splits it into fields
' and maps the codes onto the daily, weekly or monthly control; with no job it fills defaults. On
' save the chosen control is turned back into a period code, day map, week flag and interval, and
' the start date, end date and run time become digit strings. SaveJob and then Save are called,
' and the caller's callback gets the enabled flag only when both report no error.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler.Native
Imports LineWin.modPomocneFunkcije

Public Class FaktureSCHForm
    ''' <summary>
    ''' Created in Load and disposed in FormClosing, so it is only valid while the form is open.
    ''' </summary>
    Dim clFaktsch As classFaktureScheduler

    ''' <summary>
    ''' Set by the caller before the form loads: LoadJob reads _fakturaID, and the save copies the
    ''' other three onto the scheduler object.
    ''' </summary>
    Friend _fakturaID As Integer
    Friend _FakturaGodina As Short
    Friend _FakturaBroj As String
    Friend _FakturaSkladiste As Short

    ''' <summary>
    ''' Holds the GUID from field 11 of a loaded job and is passed to SaveJob; it stays Guid.Empty
    ''' when no job was found or the stored job was deleted.
    ''' </summary>
    Dim _currJobID As Guid

    'prema poslovniforma
    Dim _SetEnabledCallback As PopulateRMDelegat
    ''' <summary>
    ''' Invoked after a successful save with the enabled flag, 1 or 0.
    ''' </summary>
    Public WriteOnly Property SetEnabledCallback() As PopulateRMDelegat
        Set(ByVal value As PopulateRMDelegat)
            _SetEnabledCallback = value
        End Set
    End Property

    Private Sub FaktureSCHForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs before FormClosed, so the scheduler object is disposed before the form itself.
    ''' </summary>
    Private Sub FaktureSCHForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        clFaktsch.Dispose()
    End Sub

    ''' <summary>
    ''' Captions are set before LoadJob so any warning it shows appears over a localized form.
    ''' </summary>
    Private Sub FaktureSCHForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        clFaktsch = New classFaktureScheduler

        Resursi()
        LoadJob()
    End Sub

    Private Sub ceBezKrajnjegDatuma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceBezKrajnjegDatuma.CheckedChanged
        If ceBezKrajnjegDatuma.Checked Then
            deKrajnjiDatum.Enabled = False
        Else
            deKrajnjiDatum.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Index 0, 1 and 2 show only the daily, weekly or monthly recurrence control; the save reads
    ''' the control that matches the same index.
    ''' </summary>
    Private Sub rgPonavljanje_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgPonavljanje.SelectedIndexChanged
        Select Case rgPonavljanje.SelectedIndex
            Case 0
                DnevnoPonavljanje.Visible = True
                SedmicnoPonavljanje.Visible = False
                MjesecnoPonavljanje.Visible = False

            Case 1
                DnevnoPonavljanje.Visible = False
                SedmicnoPonavljanje.Visible = True
                MjesecnoPonavljanje.Visible = False

            Case 2
                DnevnoPonavljanje.Visible = False
                SedmicnoPonavljanje.Visible = False
                MjesecnoPonavljanje.Visible = True

        End Select
    End Sub

    ''' <summary>
    ''' Sets captions from LR with fixed numeric keys; the three radio items are daily, weekly and
    ''' monthly in that order.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(1468, -1)

        GCPonavljanje.Text = LR(1562, -1)
        GCScheduler.Text = LR(372, -1)

        rgPonavljanje.Properties.Items(0).Description = LR(1559, -1)
        rgPonavljanje.Properties.Items(1).Description = LR(1560, -1)
        rgPonavljanje.Properties.Items(2).Description = LR(1561, -1)

        btnSnimi.Text = LR(162, 0)
        btnOtkazi.Text = LR(15, 0)

        lblVrijeme.Text = LR(543, -1)
        lblDatumOd.Text = LR(1566, -1)

        ceKrajnjiDatum.Text = LR(1567, -1)
        ceBezKrajnjegDatuma.Text = LR(1568, -1)

        ceOmogucen.Text = LR(1570, -1)
    End Sub

    ''' <summary>
    ''' Defaults for a new schedule: run now, start today, no end date, enabled, monthly recurrence.
    ''' </summary>
    Private Sub PripremiFormu()
        vrijemeIzvrsavanja.Time = Now
        deDatumOd.DateTime = Now
        deKrajnjiDatum.DateTime = DateAdd(DateInterval.Month, 1, Now)
        ceBezKrajnjegDatuma.Checked = True
        ceOmogucen.Checked = True
        rgPonavljanje.EditValue = 2
    End Sub

    ''' <summary>
    ''' Reads the stored record; fields used are 0 enabled, 1 period code, 2 day value, 5
    ''' week-of-month flag, 6 interval, 7 start date, 8 end date, 9 run time and 11 job GUID.
    ''' </summary>
    Private Sub LoadJob()
        Dim result As String = String.Empty
        Dim tempString As String = String.Empty


        result = clFaktsch.LoadJobByFazID(_fakturaID)

        ' An empty or whitespace reply means no schedule exists yet.
        If String.IsNullOrWhiteSpace(result) Then
            'nije napravlje schedule
            PripremiFormu()
            Exit Sub
        Else
            ' Replies containing "ERROR:" go to the last branch instead of being parsed.
            If result.IndexOf("ERROR:") = -1 Then

                Dim drazdvojenstringarray() As String = result.Split(New Char() {"|"c})

                ' Replies with ten or fewer fields are shown whole as a warning, with defaults
                ' filled and Save disabled.
                If drazdvojenstringarray.GetLength(0) > 10 Then

                    ' An enabled field of -1 removes the stored job and the form starts over with
                    ' defaults.
                    If drazdvojenstringarray(0) = -1 Then
                        clFaktsch.DeleteJobByFazID(_fakturaID)
                        PripremiFormu()
                        Exit Sub
                    End If

                    _currJobID = New Guid(drazdvojenstringarray(11).ToString)

                    ' Only 0 unchecks the enabled box; any other value, such as 1, checks it.
                    If drazdvojenstringarray(0) = 0 Then
                        ceOmogucen.Checked = False
                    Else
                        ceOmogucen.Checked = True
                    End If

                    ' Period codes mirror the save: 4 daily, 8 weekly, 16 monthly by day number,
                    ' 32 monthly by week of month; 1 and 64 change no recurrence control.
                    Select Case drazdvojenstringarray(1)

                        Case 1

                        Case 4
                            rgPonavljanje.EditValue = 0
                            ' The daily save writes Periodicity into the day map, so field 2 holds
                            ' the interval here, for example 3 for every third day.
                            DnevnoPonavljanje.RecurrenceInfo.Periodicity = drazdvojenstringarray(2)

                        Case 8
                            rgPonavljanje.EditValue = 1
                            SedmicnoPonavljanje.RecurrenceInfo.Periodicity = drazdvojenstringarray(6)
                            ' The weekly day mask is stored as a number and assigned back
                            ' directly, the same value the save wrote.
                            SedmicnoPonavljanje.RecurrenceInfo.WeekDays = drazdvojenstringarray(2)


                        Case 16
                            rgPonavljanje.EditValue = 2
                            MjesecnoPonavljanje.RecurrenceInfo.Periodicity = drazdvojenstringarray(6)
                            MjesecnoPonavljanje.RecurrenceInfo.DayNumber = drazdvojenstringarray(2)
                            ' A day-number rule is marked by WeekOfMonth None, which is also how
                            ' the save tells it apart from code 32.
                            MjesecnoPonavljanje.RecurrenceInfo.WeekOfMonth = WeekOfMonth.None

                        Case 32
                            rgPonavljanje.EditValue = 2
                            MjesecnoPonavljanje.RecurrenceInfo.Periodicity = drazdvojenstringarray(6)
                            ' Field 5 holds the week flag 1, 2, 4, 8 or 16 and field 2 the day
                            ' code 1 to 10, decoded by the two converters below.
                            MjesecnoPonavljanje.RecurrenceInfo.WeekOfMonth = PretvoriUWeekOfMonth(drazdvojenstringarray(5))
                            MjesecnoPonavljanje.RecurrenceInfo.WeekDays = PretvoriUWeekDays(drazdvojenstringarray(2))

                        Case 64
                    End Select

                    tempString = drazdvojenstringarray(9).ToString()

                    While tempString.Length < 6
                        tempString = "0" + tempString
                    End While

                    ' Field 9 is the run time as HHMMSS, whose leading zero may be missing (the
                    ' save builds the hour unpadded), so it is left-padded to six digits first:
                    ' 93005 becomes 093005 and is read as 09:30:05. The editor takes the time of day
                    ' (CStr(#12/30/1899#) gives a time alone, and a second time after it did not convert).
                    vrijemeIzvrsavanja.Time = CDate(tempString.Substring(0, 2) + ":" + tempString.Substring(2, 2) + ":" + tempString.Substring(4, 2))

                    tempString = drazdvojenstringarray(7).ToString

                    ' Field 7 is YYYYMMDD and is rearranged into day/month/year before CDate.
                    deDatumOd.EditValue = FMDT(CDate(tempString.Substring(6, 2) + "/" + tempString.Substring(4, 2) + "/" + tempString.Substring(0, 4)), DateFormat.ShortDate)

                    tempString = drazdvojenstringarray(8).ToString

                    ' "99991231" is what the save writes when there is no end date, so it restores
                    ' the no-end option and shows today in the disabled editor.
                    If tempString = "99991231" Then
                        deKrajnjiDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
                        ceBezKrajnjegDatuma.Checked = True
                    Else
                        ceKrajnjiDatum.Checked = True
                        deKrajnjiDatum.EditValue = FMDT(CDate(tempString.Substring(6, 2) + "/" + tempString.Substring(4, 2) + "/" + tempString.Substring(0, 4)), DateFormat.ShortDate)
                    End If

                    Exit Sub
                Else
                    WarningMessage(result)
                    PripremiFormu()
                    btnSnimi.Enabled = False
                End If
            Else
                ' Drops the first six characters, the length of "ERROR:", and keeps Save disabled.
                WarningMessage(result.Substring(6))
                PripremiFormu()
                btnSnimi.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds every field from the visible controls and sends them to SaveJob; sched_endson and
    ''' sched_occuracnes always stay 0.
    ''' </summary>
    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click

        Dim sched_enabled As Short = 0
        Dim struct_period As Short
        Dim struct_daymap As Short  '-DAYS 
        Dim struct_monthday As Short
        Dim struct_month As Short
        Dim struct_monthweek As Short
        Dim struct_year As Short
        Dim sched_time_REC As String
        Dim sched_time_LOC As String
        Dim sched_date_start As String 'YYYYMMDD
        Dim sched_date_endsBy As String = "99991231"
        Dim sched_endson As Short = 0
        Dim sched_occuracnes As Short = 0

        Dim currEndDatum As String = ""

        If ceOmogucen.Checked Then
            sched_enabled = 1
        End If

        Select Case rgPonavljanje.EditValue
            Case 0
                struct_period = 4

                struct_daymap = DnevnoPonavljanje.RecurrenceInfo.Periodicity
                ' A daily rule whose WeekDays value is 62 is saved as weekly with day map 62 and
                ' interval 1, so it reloads as a weekly rule.
                If Fix(DnevnoPonavljanje.RecurrenceInfo.WeekDays) = 62 Then
                    struct_period = 8
                    struct_daymap = 62
                    struct_month = 1
                End If

            Case 1
                struct_period = 8
                struct_month = SedmicnoPonavljanje.RecurrenceInfo.Periodicity
                struct_daymap = CShort(Fix(SedmicnoPonavljanje.RecurrenceInfo.WeekDays))

            Case 2
                struct_period = 16
                struct_month = MjesecnoPonavljanje.RecurrenceInfo.Periodicity
                struct_daymap = MjesecnoPonavljanje.RecurrenceInfo.DayNumber

                ' A nonzero WeekOfMonth turns the monthly rule into code 32, replacing the day
                ' number with a day code and adding a week flag.
                If Fix(MjesecnoPonavljanje.RecurrenceInfo.WeekOfMonth) <> 0 Then
                    struct_period = 32
                    struct_daymap = PretvoriIzWeekDays(MjesecnoPonavljanje.RecurrenceInfo.WeekDays)
                    struct_monthweek = PretvodiIzWeekOfMonth(MjesecnoPonavljanje.RecurrenceInfo.WeekOfMonth)
                End If

        End Select

        ' The hour is not padded but minutes and seconds are, so 9:30:05 gives "93005"; LoadJob
        ' pads it back to six digits.
        sched_time_LOC = vrijemeIzvrsavanja.Time.Hour
        currEndDatum = vrijemeIzvrsavanja.Time.Minute
        If currEndDatum.Length = 1 Then
            currEndDatum = "0" + currEndDatum
        End If
        sched_time_LOC = sched_time_LOC + currEndDatum

        currEndDatum = vrijemeIzvrsavanja.Time.Second
        If currEndDatum.Length = 1 Then
            currEndDatum = "0" + currEndDatum
        End If
        sched_time_LOC = sched_time_LOC + currEndDatum


        ' Built as year plus two-digit month and day, so month 3 becomes "03" and the string is
        ' YYYYMMDD as LoadJob expects.
        sched_date_start = deDatumOd.DateTime.Year
        currEndDatum = deDatumOd.DateTime.Month
        If currEndDatum.Length = 1 Then
            currEndDatum = "0" + currEndDatum
        End If
        sched_date_start = sched_date_start + currEndDatum

        currEndDatum = deDatumOd.DateTime.Day
        If currEndDatum.Length = 1 Then
            currEndDatum = "0" + currEndDatum
        End If

        sched_date_start = sched_date_start + currEndDatum

        ' The end time is always the last second of the day.
        Dim sched_time_END As String = "235959"

        ' Without an end date the "99991231" default is kept.
        If ceBezKrajnjegDatuma.Checked = False Then
            sched_date_endsBy = deKrajnjiDatum.DateTime.Year
            currEndDatum = deKrajnjiDatum.DateTime.Month
            If currEndDatum.Length = 1 Then
                currEndDatum = "0" + currEndDatum
            End If
            sched_date_endsBy = sched_date_endsBy + currEndDatum

            currEndDatum = deKrajnjiDatum.DateTime.Day
            If currEndDatum.Length = 1 Then
                currEndDatum = "0" + currEndDatum
            End If

            sched_date_endsBy = sched_date_endsBy + currEndDatum

        End If


        currEndDatum = String.Empty
        clFaktsch.SCH_Faktura_Broj = _FakturaBroj
        clFaktsch.SCH_Faktura_Godina = _FakturaGodina
        clFaktsch.SCH_Faktura_Skladiste = _FakturaSkladiste

        ' A nonempty return is an error message; the dialog then stays open and Save is not
        ' called.
        currEndDatum = clFaktsch.SaveJob(_currJobID, _fakturaID, sched_enabled, struct_period, struct_daymap, sched_endson, sched_occuracnes, struct_monthweek, struct_month, sched_date_start, sched_date_endsBy, sched_time_LOC, sched_time_END)

        If Not String.IsNullOrWhiteSpace(currEndDatum) Then
            WarningMessage(currEndDatum)
            Exit Sub
        End If

        currEndDatum = String.Empty

        ' currEndDatum is cleared first and read afterwards as Save's error text, where empty
        ' means success.
        clFaktsch.Save(currEndDatum)

        'BAD WAY
        If Not _SetEnabledCallback Is Nothing AndAlso String.IsNullOrWhiteSpace(currEndDatum) Then
            ' The callback runs only when it was set and Save reported no error.
            _SetEnabledCallback.Invoke(sched_enabled)
        End If

        If String.IsNullOrWhiteSpace(currEndDatum) Then
            ' Setting OK closes a modal form; None keeps it open so the user can retry.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            WarningMessage(currEndDatum)
            Me.DialogResult = System.Windows.Forms.DialogResult.None
        End If
    End Sub

    ''' <summary>
    ''' Maps week of month to the stored flags 1, 2, 4, 8, 16; None maps to 1, the same as First.
    ''' </summary>
    Private Function PretvodiIzWeekOfMonth(ByVal ulaz As WeekOfMonth) As Short
        PretvodiIzWeekOfMonth = 0

        Select Case ulaz
            Case WeekOfMonth.First
                PretvodiIzWeekOfMonth = 1
            Case WeekOfMonth.Second
                PretvodiIzWeekOfMonth = 2
            Case WeekOfMonth.Third
                PretvodiIzWeekOfMonth = 4
            Case WeekOfMonth.Fourth
                PretvodiIzWeekOfMonth = 8
            Case WeekOfMonth.Last
                PretvodiIzWeekOfMonth = 16
            Case WeekOfMonth.None
                PretvodiIzWeekOfMonth = 1

        End Select
    End Function

    ''' <summary>
    ''' Inverse of the flag mapping; any other value returns the enum's default.
    ''' </summary>
    Private Function PretvoriUWeekOfMonth(ByVal ulaz As Integer) As WeekOfMonth
        PretvoriUWeekOfMonth = Nothing

        Select Case ulaz
            Case 1
                PretvoriUWeekOfMonth = WeekOfMonth.First
            Case 2
                PretvoriUWeekOfMonth = WeekOfMonth.Second
            Case 4
                PretvoriUWeekOfMonth = WeekOfMonth.Third
            Case 8
                PretvoriUWeekOfMonth = WeekOfMonth.Fourth
            Case 16
                PretvoriUWeekOfMonth = WeekOfMonth.Last
            Case 3
        End Select

    End Function

    ''' <summary>
    ''' Decodes day codes 1 to 7 as Sunday to Saturday and 8, 9, 10 as EveryDay, WorkDays,
    ''' WeekendDays; other codes return the default value.
    ''' </summary>
    Private Function PretvoriUWeekDays(ByVal ulaz As Integer) As WeekDays

        Select Case ulaz
            Case 1
                PretvoriUWeekDays = WeekDays.Sunday
            Case 2
                PretvoriUWeekDays = WeekDays.Monday
            Case 3
                PretvoriUWeekDays = WeekDays.Tuesday
            Case 4
                PretvoriUWeekDays = WeekDays.Wednesday
            Case 5
                PretvoriUWeekDays = WeekDays.Thursday
            Case 6
                PretvoriUWeekDays = WeekDays.Friday
            Case 7
                PretvoriUWeekDays = WeekDays.Saturday
            Case 8
                PretvoriUWeekDays = WeekDays.EveryDay
            Case 9
                PretvoriUWeekDays = WeekDays.WorkDays
            Case 10
                PretvoriUWeekDays = WeekDays.WeekendDays
        End Select

    End Function

    ''' <summary>
    ''' Encodes only those ten WeekDays values; any other combination, such as Monday plus
    ''' Wednesday, gives 0.
    ''' </summary>
    Private Function PretvoriIzWeekDays(ByVal ulaz As WeekDays) As Short

        PretvoriIzWeekDays = 0

        Select Case ulaz


            Case WeekDays.Sunday
                PretvoriIzWeekDays = 1
            Case WeekDays.Monday
                PretvoriIzWeekDays = 2
            Case WeekDays.Tuesday
                PretvoriIzWeekDays = 3
            Case WeekDays.Wednesday
                PretvoriIzWeekDays = 4
            Case WeekDays.Thursday
                PretvoriIzWeekDays = 5
            Case WeekDays.Friday
                PretvoriIzWeekDays = 6
            Case WeekDays.Saturday
                PretvoriIzWeekDays = 7
            Case WeekDays.EveryDay
                PretvoriIzWeekDays = 8
            Case WeekDays.WorkDays
                PretvoriIzWeekDays = 9
            Case WeekDays.WeekendDays
                PretvoriIzWeekDays = 10
        End Select

    End Function

    ''' <summary>
    ''' Closes without saving; FormClosing still disposes the scheduler object.
    ''' </summary>
    Private Sub btnOtkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

End Class
