' Saves the header of a recurring invoice schedule. SnimiZaglavlje checks rights and required or
' unresolved fields, fills defaults, copies the form into clZag and packs the recurrence settings
' into a one-row schedule table. When the program is online, both go to a background thread, while
' the grid is updated at once under the current zagid rather than after the save. SnimiZagEnd then
' finds that grid row by the old ID. It either removes the row and reports the error, or writes
' the new ID into it. DodajNovuStornoAvansnuCallback appends a header built elsewhere to the same
' dtZag table.
Imports DevExpress.Utils
Imports DevExpress.Data.Filtering
Imports DevExpress.Spreadsheet
Imports LineWinBL.BL

Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when rights are lacking or a check fails; past the checks it returns
    ''' snimatiLi, which nothing in this method sets to False.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        ' Rights below level 2 block both adding and editing; only the message depends on whether
        ' the header is new.
        If trenutnoPravo < 2 Then
            If isNew = True Then
                WarningMessage(LR(2179, -1)) 'Nemate pravo dodavanja novih rmz.
            Else
                WarningMessage(LR(2169, -1)) 'Nemate pravo promjene rmz.
            End If
            Return False
        End If

        ' sError collects the whole warning, kontrolaZaFokus remembers the first offending field
        ' so focus lands there, and mergedLines is a scratch buffer that holds one message section
        ' at a time.
        Dim sError As String = ""
        Dim kontrolaZaFokus As Control = Nothing
        Dim snimatiLi As Boolean = True
        Dim mergedLines As New System.Text.StringBuilder

        If String.IsNullOrWhiteSpace(txtKupac.Text) Then
            ' The heading is written only before the first missing field, so two missing fields
            ' give one heading and two bullet lines; the first missing field also takes the focus.
            If mergedLines.Length = 0 Then
                mergedLines.AppendLine(LR(176, -1)) 'Potrebno je unijeti:
                kontrolaZaFokus = txtKupac
            End If
            mergedLines.AppendLine(" - " + lblKupac.Text)
        End If

        If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
            If mergedLines.Length = 0 Then
                mergedLines.AppendLine(LR(176, -1)) 'Potrebno je unijeti:
                kontrolaZaFokus = txtKontoPar
            End If
            mergedLines.AppendLine(" - " + lblKontoPar.Text)
        End If

        If mergedLines.Length > 0 Then
            sError = mergedLines.ToString()
        End If
        ' Cleared so the next section, for unresolved codes, starts on an empty buffer and writes
        ' its own heading.
        mergedLines.Clear()

        ' A code typed in the box whose looked-up name label stays empty did not resolve; an empty
        ' box is left to the required check above. Because the buffer was just cleared, this first
        ' check always writes the heading itself.
        If String.IsNullOrWhiteSpace(lbnKupac.Text) And Not String.IsNullOrWhiteSpace(txtKupac.Text) Then
            mergedLines.AppendLine(LR(177, -1)) 'Ne postojeće vrijednosti:
            mergedLines.AppendLine(" - " + lblKupac.Text)
            ' Focus is set only if no earlier field claimed it, so a missing field outranks an
            ' unresolved one.
            If kontrolaZaFokus Is Nothing Then
                kontrolaZaFokus = txtKupac
            End If
        End If

        If String.IsNullOrWhiteSpace(txtPrimalacOpis.Text) And Not String.IsNullOrWhiteSpace(txtPrimalac.Text) Then
            If mergedLines.Length = 0 Then
                mergedLines.AppendLine(LR(177, -1)) 'Ne postojeće vrijednosti:
            End If
            mergedLines.AppendLine(" - " + lblPrimalac.Text)
            If kontrolaZaFokus Is Nothing Then
                kontrolaZaFokus = txtPrimalac
            End If
        End If

        If String.IsNullOrWhiteSpace(lbnKontoPar.Text) And Not String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
            If mergedLines.Length = 0 Then
                mergedLines.AppendLine(LR(177, -1)) 'Ne postojeće vrijednosti:
            End If
            mergedLines.AppendLine(" - " + lblKontoPar.Text)
            If kontrolaZaFokus Is Nothing Then
                kontrolaZaFokus = txtKontoPar
            End If
        End If

        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            If mergedLines.Length = 0 Then
                mergedLines.AppendLine(LR(177, -1)) 'Ne postojeće vrijednosti:
            End If
            mergedLines.AppendLine(" - " + lblObrJed.Text)
            If kontrolaZaFokus Is Nothing Then
                kontrolaZaFokus = txtObrJed
            End If
        End If

        If String.IsNullOrWhiteSpace(lbnVozac.Text) And Not String.IsNullOrWhiteSpace(txtVozac.Text) Then
            If mergedLines.Length = 0 Then
                mergedLines.AppendLine(LR(177, -1)) 'Ne postojeće vrijednosti:
            End If
            mergedLines.AppendLine(" - " + lblVozac.Text)
            If kontrolaZaFokus Is Nothing Then
                kontrolaZaFokus = txtVozac
            End If
        End If

        If mergedLines.Length > 0 Then
            sError += mergedLines.ToString()
        End If
        mergedLines.Clear()

        ' A missing warehouse replaces, rather than adds to, the list collected so far, but the
        ' focus chosen above is kept.
        If _Konto < 1 Then
            sError = LR(3174, -1)
        End If

        ' Any error stops the save here; the account-type check below runs only when every field
        ' passed, since it looks the entered account code up in the cached account table.
        If Not String.IsNullOrWhiteSpace(sError) Then
            sError = sError & vbNewLine
            WarningMessage(sError & LR(352, -1))
            If kontrolaZaFokus IsNot Nothing Then
                kontrolaZaFokus.Focus()
            End If
            Return False
        ElseIf NullToPrazno(classKonta.cacheKonta.Rows.Find(txtKontoPar.Text)("K_TIPKONTA")) <> "152" AndAlso _
            txtKontoPar.Text <> GetFirma().KontoKupcaPrelazni Then
            ' The partner account must have type code 152 in the cached table or be the firm's
            ' transitional customer account; any other account is rejected even though the fields
            ' passed.
            WarningMessage(LR(2905, -1))
            Return False
        End If

        'ako korisnik nije izabrao valutu od ponudjenih
        If LookUpValuta.EditValue = Nothing Then
            ' An unset currency falls back to the firm's domestic currency.
            LookUpValuta.EditValue = GetFirma.DomVal
        End If

        If ImaLicencuCyteRen() AndAlso txtOznaka.Text = "" Then
            ' Only when ImaLicencuCyteRen returns True does an empty marking default to "FR"; a
            ' marking already entered is kept.
            txtOznaka.Text = "FR"
        End If

        'ako korisnik nije unio primaoca fakture, 
        'primaocem se postavlja kupac
        If String.IsNullOrWhiteSpace(txtPrimalac.Text) And String.IsNullOrWhiteSpace(txtPrimalacOpis.Text) Then
            ' The recipient defaults only when both its code and description are empty; the
            ' description comes from the customer's partner record, which is disposed right after
            ' use.
            txtPrimalac.Text = txtKupac.Text
            cPartner = New classPartneri(txtKupac.Text)
            txtPrimalacOpis.Text = cPartner.PuniOpisPrimaoca
            cPartner.Dispose()
        End If

        'ako obracunska jedinica nije unesena, uzima se obracunska jedinica skladista
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            ' The accounting unit falls back in two steps: first to the warehouse's own unit,
            ' then, if the warehouse has none, to the forced first unit below.
            Dim klSklad As New classSklad(_Konto)
            txtObrJed.Text = klSklad.SKH_ObrJedID
            klSklad.Dispose()
        End If

        'ako skladiste nema obracunsku jedinicu, uzima se prva obracunska jedinica
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        ' The wait cursor covers only the synchronous part and is reset right after the thread
        ' starts, not when the save completes.
        Cursor.Current = Cursors.WaitCursor
        sError = String.Empty

        'schedule var decalrations
        Dim RepeatType As Short
        Dim RepeatEach As Short
        Dim sch_step As Short = 0
        Dim DayCounter As Short = 0
        ' These values mark an open-ended schedule: the end date keeps these digits unless an end
        ' date is given, and the end time is always this value.
        Dim EndDate_Bez_Kraja As String = "99991231"
        Dim EndTime_Bez_Kraja As String = "235959"
        Dim StartTime As String
        Dim StartDate_Default As String
        ' Nothing here changes sch_step_unit or sch_subday_interval, so every schedule row goes
        ' out with both at 0.
        Dim sch_step_unit As Short = 0
        Dim sch_subday_interval As Short = 0
        Dim sOpisIzvrsavanja As String = ""

        'zag fields
        With clZag
            ' The header keeps the current zagid; for a new header this is the ID under which the
            ' grid row is added and which SnimiZagEnd later searches for.
            .P01_RMZ_ID = zagid
            .P02_RMZ_SKLADISTE = _Konto
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = vrstaDokumenta

            ' Only the three invoice kinds take the sub-type from the invoice-kind combo and the
            ' contract from the tender lookup; every other document kind reuses the tender lookup
            ' as its sub-type and stores contract 0.
            If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                .P10_RMZ_PodVD = ComboVrstaFakture.EditValue  'podvrste faktura : normalna ili storno
                .P36_RMZ_REAL_UGOVORID = GLETenderi.EditValue
                ' Storno forces a fixed KIF book number; an existing non-storno header rereads the
                ' customer's KIF book, while a new one keeps whatever partnerKnjigaKIF already
                ' holds.
                If ComboVrstaFakture.SelectedIndex = 1 Then
                    partnerKnjigaKIF = 1978
                ElseIf Not isNew Then
                    Dim klPartner As New classPartneri(txtKupac.Text)
                    partnerKnjigaKIF = klPartner.PDVKnjigaKIF
                    klPartner.Dispose()
                End If
            Else
                If GLETenderi.EditValue = Nothing Then
                    .P10_RMZ_PodVD = 0
                Else
                    .P10_RMZ_PodVD = GLETenderi.EditValue   'vrste tendera za maloprodajne kase
                End If
                .P36_RMZ_REAL_UGOVORID = 0
            End If
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P13_RMZ_PARTNER = txtKupac.Text
            .P14_RMZ_KONTOPAR = txtKontoPar.Text
            .P15_RMZ_PRIMALAC = txtPrimalac.Text
            .P16_RMZ_PRIMALACOPIS = txtPrimalacOpis.Text
            .P17_RMZ_DPODANI = CInt(txtDpoDani.Text)
            .P19_RMZ_STATVRIJEDNOST = ceStatVrijednostIzvoza.EditValue
            .P23_RMZ_PDVKNJIGA = partnerKnjigaKIF
            .P24_RMZ_DOKPRATECI = txtOtpremnica.Text
            .P25_RMZ_DATDOKPRATECI = deDatumOtpreme.EditValue  'dpp
            .P33_RMZ_POS_SIFRAOSIGURANJA = txtOznaka.Text
            .P40_RMZ_VALUTA = LookUpValuta.EditValue
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P42_RMZ_ISPORUKA_NACIN = cboNacinIsporuke.SelectedIndex
            .P43_RMZ_ISPORUKA_STATUS = cboStatusIsporuke.SelectedIndex
            .P44_RMZ_ISPORUKA_BESPLATNA = ceBesplatnaIsporuka.Checked
            .P45_RMZ_ISPORUKA_BROJ = CInt(txtBrojIsporuke.Text)
            .P47_RMZ_VOZAC = txtVozac.Text
            .P48_RMZ_NARUDZBA = txtNarudzba.Text
            .P49_RMZ_DATNARUDZBE = deDatumNarudzbe.EditValue
            ' The active flag is stored as 1 or 0, the same value written to the enabled column of
            ' the schedule row below.
            If ceOmogucen.Checked = True Then
                .P50_RMZ_AKTIVNO = 1
            Else
                .P50_RMZ_AKTIVNO = 0
            End If

            ' Repeat codes follow the SQL Server Agent schedule encoding that the schedule table's
            ' column names mirror: 4 daily, 8 weekly, 16 monthly on a day number, 32 monthly
            ' relative. Any other option leaves the repeat values at 0.
            Select Case rgPonavljanje.EditValue
                Case 0    'dnvno
                    RepeatType = 4
                    ' Daily sends the period in days as the interval and leaves the recurrence
                    ' factor at 0; for example, periodicity 3 gives interval 3 and the text "Every
                    ' 3 day(s)".
                    RepeatEach = DnevnoPonavljanje.RecurrenceInfo.Periodicity
                    Dim odabraniDani As Integer = Fix(DnevnoPonavljanje.RecurrenceInfo.WeekDays)
                    sOpisIzvrsavanja = "Every " & RepeatEach & " day(s)"
                    ' 62 is the WeekDays value this form treats as "Every weekday". The run then
                    ' goes out as weekly on those days, every week, whatever periodicity was entered.
                    If odabraniDani = 62 Then  'check per day per week
                        RepeatType = 8
                        RepeatEach = odabraniDani
                        sch_step = 1
                        sOpisIzvrsavanja = "Every weekday"
                    End If
                Case 1    'sedmicno
                    RepeatType = 8
                    sch_step = SedmicnoPonavljanje.RecurrenceInfo.Periodicity
                    ' Weekly puts the period in weeks into the recurrence factor and the WeekDays
                    ' flags, as their integer value, into the interval as the day mask.
                    RepeatEach = Fix(SedmicnoPonavljanje.RecurrenceInfo.WeekDays)
                    sOpisIzvrsavanja = "Every " & sch_step & " week(s) on: " & SedmicnoPonavljanje.RecurrenceInfo.WeekDays.ToString
                Case 2     'mjesecno
                    RepeatType = 16
                    sch_step = MjesecnoPonavljanje.RecurrenceInfo.Periodicity
                    RepeatEach = MjesecnoPonavljanje.RecurrenceInfo.DayNumber
                    ' A non-zero week of month switches to the relative form, with the interval
                    ' and relative interval converted by the Pretvori helpers; otherwise the day
                    ' number of the month is the interval.
                    If Fix(MjesecnoPonavljanje.RecurrenceInfo.WeekOfMonth) <> 0 Then
                        RepeatType = 32
                        RepeatEach = PretvoriIzWeekDays(MjesecnoPonavljanje.RecurrenceInfo.WeekDays)
                        DayCounter = PretvodiIzWeekOfMonth(MjesecnoPonavljanje.RecurrenceInfo.WeekOfMonth)
                        sOpisIzvrsavanja = "The " & MjesecnoPonavljanje.RecurrenceInfo.WeekOfMonth.ToString & " " & MjesecnoPonavljanje.RecurrenceInfo.WeekDays.ToString & " of every " & sch_step & " month(s)"
                    Else
                        sOpisIzvrsavanja = "Day " & RepeatEach & " of every " & sch_step & " month(s)"
                    End If
            End Select
            .P51_RMZ_OPIS = sOpisIzvrsavanja
            ' Only hour, minute and second come from the time picker; the date part is fixed.
            .P52_RMZ_VRIJEME = New DateTime(2020, 1, 1, Hour(vrijemeIzvrsavanja.Time), Minute(vrijemeIzvrsavanja.Time), Second(vrijemeIzvrsavanja.Time))
            .P53_RMZ_POCETNI_DATUM = deDatumOd.EditValue
            ' The job GUID is stored on the header and also sent as job_id, which ties the header
            ' to its schedule row.
            .P54_RMZ_SCH_GUID = jobID.ToString

            ' From here sOpisIzvrsavanja is reused as a padding buffer; its text was already
            ' assigned to P51, so this does not change the stored description.
            sOpisIzvrsavanja = ""
            ' Builds HHMMSS digits without padding the leading hour; for example, 9:05:07 gives
            ' "9" & "05" & "07" = "90507", later stored as the Long 90507.
            StartTime = vrijemeIzvrsavanja.Time.Hour
            sOpisIzvrsavanja = vrijemeIzvrsavanja.Time.Minute
            If sOpisIzvrsavanja.Length = 1 Then sOpisIzvrsavanja = "0" & sOpisIzvrsavanja
            StartTime &= sOpisIzvrsavanja
            sOpisIzvrsavanja = vrijemeIzvrsavanja.Time.Second
            If sOpisIzvrsavanja.Length = 1 Then sOpisIzvrsavanja = "0" & sOpisIzvrsavanja
            StartTime &= sOpisIzvrsavanja
            ' The start date is built the same way, as yyyyMMdd digits with month and day padded
            ' to two digits.
            StartDate_Default = deDatumOd.DateTime.Year
            sOpisIzvrsavanja = deDatumOd.DateTime.Month
            If sOpisIzvrsavanja.Length = 1 Then sOpisIzvrsavanja = "0" & sOpisIzvrsavanja
            StartDate_Default &= sOpisIzvrsavanja
            sOpisIzvrsavanja = deDatumOd.DateTime.Day
            If sOpisIzvrsavanja.Length = 1 Then sOpisIzvrsavanja = "0" & sOpisIzvrsavanja
            StartDate_Default &= sOpisIzvrsavanja
            'krajnji datum
            If ceBezKrajnjegDatuma.Checked = False Then
                ' With an end date, the open-end digits are replaced by that date's yyyyMMdd
                ' digits; without one they stay 99991231.
                EndDate_Bez_Kraja = deKrajnjiDatum.DateTime.Year
                sOpisIzvrsavanja = deKrajnjiDatum.DateTime.Month
                If sOpisIzvrsavanja.Length = 1 Then sOpisIzvrsavanja = "0" & sOpisIzvrsavanja
                EndDate_Bez_Kraja &= sOpisIzvrsavanja
                sOpisIzvrsavanja = deKrajnjiDatum.DateTime.Day
                If sOpisIzvrsavanja.Length = 1 Then sOpisIzvrsavanja = "0" & sOpisIzvrsavanja
                EndDate_Bez_Kraja &= sOpisIzvrsavanja
            End If

            ' The F-prefixed fields carry display names for the grid row, taken from labels and
            ' the focused warehouse node instead of new lookups.
            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F13_PARTNERNAZIV = lbnKupac.Text
            .F14_KONTOPARNAZIV = lbnKontoPar.Text
            .F15_PRIMALACNAZIV = txtPrimalacOpis.Text
            ' Delivery methods 0 and 1 get localized names; any other index uses the combo text as
            ' shown.
            Select Case .P42_RMZ_ISPORUKA_NACIN
                Case 0 : .F42_ISPORUKANACIN = LR(1150, -1) 'Vlastita
                Case 1 : .F42_ISPORUKANACIN = LR(1151, -1) 'Dostavna služba
                Case Else : .F42_ISPORUKANACIN = cboNacinIsporuke.Text
            End Select
            Select Case .P43_RMZ_ISPORUKA_STATUS
                ' The status text is the index, a dot and the localized name, so index 2 gives
                ' "2." plus its text; indexes outside 0 to 4 leave the field unset.
                Case 0 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1152, -1) 'Nije otpremljeno
                Case 1 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1153, -1) 'Izdata dostavnica
                Case 2 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1154, -1) 'Na putu
                Case 3 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(2343, -1) 'Isporučeno
                Case 4 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1155, -1) 'Vraćeno
            End Select

        End With
        'cast send param
        Dim dtRecurent As New DataTable("Sch")
        ' The table holds a single row whose columns take the values computed above; the date and
        ' time digit strings are converted to Long when assigned to the row.
        dtRecurent.Columns.Add("job_id", GetType(String))
        dtRecurent.Columns.Add("enabled", GetType(Short))
        dtRecurent.Columns.Add("freq_type", GetType(Short))
        dtRecurent.Columns.Add("freq_interval", GetType(Short))
        dtRecurent.Columns.Add("freq_subday_type", GetType(Short))
        dtRecurent.Columns.Add("freq_subday_interval", GetType(Short))
        dtRecurent.Columns.Add("freq_relative_interval", GetType(Short))
        dtRecurent.Columns.Add("freq_recurrence_factor", GetType(Short))
        dtRecurent.Columns.Add("active_start_date", GetType(Long))
        dtRecurent.Columns.Add("active_end_date", GetType(Long))
        dtRecurent.Columns.Add("active_start_time", GetType(Long))
        dtRecurent.Columns.Add("active_end_time", GetType(Long))
        dtRecurent.Clear()
        Dim newRow As DataRow = dtRecurent.NewRow
        newRow("job_id") = jobID.ToString
        If ceOmogucen.Checked = True Then
            newRow("enabled") = 1
        Else
            newRow("enabled") = 0
        End If
        newRow("freq_type") = RepeatType
        newRow("freq_interval") = RepeatEach
        newRow("freq_subday_type") = sch_step_unit
        newRow("freq_subday_interval") = sch_subday_interval
        newRow("freq_relative_interval") = DayCounter
        newRow("freq_recurrence_factor") = sch_step
        newRow("active_start_date") = StartDate_Default
        newRow("active_end_date") = EndDate_Bez_Kraja
        newRow("active_start_time") = StartTime
        newRow("active_end_time") = EndTime_Bez_Kraja
        dtRecurent.Rows.Add(newRow)

        'call to sproc
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The thread gets the header, the schedule row and zagid as the old ID, so its result
            ' can be matched back to the grid row added below; offline, nothing is sent, yet the
            ' grid is still updated.
            Dim thIspred As New classSCHSnimiZagAsync(Me, isNew, clZag, Me.Name.ToLower)
            thIspred.pomocniDT = dtRecurent
            thIspred.oldID = zagid
            SnimiZagThread = New Threading.Thread(AddressOf thIspred.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            ' Because the thread runs in the background, the application can exit without waiting
            ' for the save.
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        End If

        Cursor.Current = Cursors.Default

        If snimatiLi = True Then
            ' A new header is added to dtZag and then located by zagid, so the selection and
            ' myFazRowIndex point at it. An edit writes back into the row at myFazRowIndex, which
            ' must still be the header being edited.
            If isNew = True Then
                isLoading = True
                dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
                isLoading = False
                GCZag.RefreshDataSource()
                myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
                GVZag.ClearSelection()
                GVZag.FocusedRowHandle = myFazRowIndex
                GVZag.SelectRow(myFazRowIndex)
            Else
                clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
            End If
        End If

        clZag.Dispose()
        Return snimatiLi

    End Function

    ''' <summary>
    ''' Receives the save result for the header with OldID. A non-empty message means failure and
    ''' removes the row; otherwise the row gets newID and new items may be added.
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim RowHandle As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ' LocateByValue gives InvalidRow when no row matches; the check also skips negative
            ' handles, so only data rows are deleted or updated.
            If RowHandle <> DevExpress.Data.DataController.InvalidRow AndAlso RowHandle >= 0 Then
                GVZag.DeleteRow(RowHandle)
            End If
            ' A numeric message is treated as a resource number and shown through LR; any other
            ' text is shown prefixed with "CallBack: ".
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If
        If RowHandle <> DevExpress.Data.DataController.InvalidRow AndAlso RowHandle >= 0 Then
            GVZag.SetRowCellValue(RowHandle, colRMZ_ID, newID)
            btnNovaStavka.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Appends a header row built from the passed object to dtZag; unlike SnimiZaglavlje, it does
    ''' not refresh, locate or focus the grid row.
    ''' </summary>
    Private Sub DodajNovuStornoAvansnuCallback(ByVal klasaNoveFakt As classRMZag)
        dtZag.Rows.Add(klasaNoveFakt.DodajDataRow(klasaNoveFakt, dtZag.NewRow))
    End Sub
End Class
