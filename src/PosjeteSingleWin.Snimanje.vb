' Saves one visit or reservation entered on the form through a remote hotel service. Snimi fills
' in default times, works out an item status and a display subject from the checkboxes and partner
' fields, checks the required fields, and asks for confirmation before saving a new record dated
' in the past. It then packs every field into a one-row DataTable inside a DataSet and sends it
' along with the new/existing flag and the current ID. On success it adopts the returned ID,
' refreshes the front desk schedule and notifies the caller's callback. GetPartnerName supplies
' partner names for the subject.
Imports System.Data.DataTable
Imports System.Data.DataRow
Imports System.Data.DataColumn
Imports System.Data.SqlClient
Imports System.Net
Imports System.ServiceModel
Imports DevExpress.XtraEditors

Partial Public Class PosjeteSingleWin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only after the service accepts the record. Every early exit, whether from
    ''' validation, a declined past-date prompt or a service error, yields False, because Exit
    ''' Function returns the default Boolean value.
    ''' </summary>
    Private Function Snimi() As Boolean
        Dim result As Boolean
        Const Saved As Boolean = True
        ' NotSaved is never assigned, so it keeps the Boolean default of False.
        Dim NotSaved As Boolean
        Dim mStatus As Integer = 0
        Dim Subj As String = ""

        ' Empty time editors take the hotel's default start and end times, so the date-plus-time
        ' strings built later always have a time part.
        If teOdRez.Text = "" Then teOdRez.EditValue = gHotel_Start
        If teDoRez.Text = "" Then teDoRez.EditValue = gHotel_End

        If teOdBor.Text = "" Then teOdBor.EditValue = gHotel_Start
        If teDoBor.Text = "" Then teDoBor.EditValue = gHotel_End

        ' The checks run in a fixed order, so a later checked box overrides an earlier one. For
        ' example, with both check-in and check-out ticked mStatus ends as 3, and canceled (9)
        ' overrides everything.
        If ceConfirmation.Checked = True Then
            mStatus = 1
        End If
        If ceCheckIn.Checked = True Then
            mStatus = 2
            ' A checked-in or checked-out stay, or one with a specific room chosen, always counts
            ' as quantity 1.
            seKol.EditValue = 1
        End If
        If ceCheckOut.Checked = True Then
            mStatus = 3
            seKol.EditValue = 1
        End If

        If ceCanceled.Checked = True Then
            mStatus = 9
        End If
        If gboSoba.EditValue <> Nothing Then
            seKol.EditValue = 1
        End If

        'Subject-ime i Prezime
        If txtOsobaIme.Text <> "" Then
            Subj = txtOsobaIme.Text
        ElseIf gboGost.Text <> "" Then
            Subj = GetPartnerName(gboGost.EditValue)
        ElseIf gboFirma.Text <> "" Then
            Subj = GetPartnerName(gboFirma.EditValue)
        ElseIf gboAgencija.Text <> "" Then
            Subj = GetPartnerName(gboAgencija.EditValue)
        ElseIf gboDogadjaj.Text <> "" Then
            Subj = gboDogadjaj.Text
        ElseIf NullToPrazno(txtNapomenaRez.Text) <> "" Then
            Subj = txtNapomenaRez.Text
        Else
            Subj = GetUser.Prezime + " " + GetUser.Ime
        End If

        ' Status 1 gets a "MASTER " prefix. Status 0 gets at most the first 11 characters of the
        ' trimmed note appended, so a subject "Guest" with the note "Airport pickup at 9" becomes
        ' "Guest Airport pic".
        If cboStatus.EditValue = 1 Then
            Subj = "MASTER " + Subj
        End If

        If cboStatus.EditValue = 0 Then
            If txtNapomenaRez.Text.Trim.Length > 11 Then
                Subj = Subj.Trim + " " + txtNapomenaRez.Text.Trim.Substring(0, 11)
            Else
                Subj = Subj.Trim + " " + txtNapomenaRez.Text.Trim
            End If
        End If

        Dim ErrMsg As String = ""
        ' Each missing field adds its label's text on its own line, so the warning lists every
        ' problem at once. Type and category are always required.
        If cboTip.EditValue = Nothing Then ErrMsg += lblTip.Text + vbCrLf
        If cboKat.EditValue = Nothing Then ErrMsg += lblKat.Text + vbCrLf

        ' Check-in requires stay dates, the person's name, a room, a service and a country.
        ' Otherwise only the reservation dates are required, and only when the reservation group
        ' is visible.
        If ceCheckIn.Checked = True Then
            If deOdBor.Text = "" Then ErrMsg += lblOdBor.Text + vbCrLf
            If deDoBor.Text = "" Then ErrMsg += lblDoBor.Text + vbCrLf
            If txtOsobaIme.Text = "" Then ErrMsg += lblGostIme.Text + vbCrLf
            If gboSoba.EditValue = Nothing Then ErrMsg += lblSoba.Text + vbCrLf
            If gboUsluga.EditValue = Nothing Then ErrMsg += lblUsluga.Text + vbCrLf
            If cboDrzava.EditValue = Nothing Then ErrMsg += lblDrzava.Text + vbCrLf
        Else
            If GCRez.Visible = True Then
                If deOdRez.Text = "" Then ErrMsg += lblOdRez.Text + vbCrLf
                If deDoRez.Text = "" Then ErrMsg += lblDoRez.Text + vbCrLf
            End If
        End If

        If ErrMsg <> "" Then
            ErrMsg = LR(2066, -1) + vbCrLf + ErrMsg
            WarningMessage(ErrMsg)
            result = NotSaved
            Return result
        End If

        ' The past-date prompt applies only to new records. It checks the reservation start when
        ' that group is visible and the stay start otherwise, and answering No abandons the save.
        If IsNew = True Then
            If GCRez.Visible = True Then
                If FMDT(CDate(deOdRez.EditValue), DateFormat.ShortDate) < FMDT(Now(), DateFormat.ShortDate) Then
                    ShowYesNo("Datum iz prošlosti", LR(1503, -1), "lorneTra EDI", False)
                    If gYesNo = ENUM_YES_NO.NO Then Exit Function
                End If
            Else
                If FMDT(CDate(deOdBor.EditValue), DateFormat.ShortDate) < FMDT(Now(), DateFormat.ShortDate) Then
                    ShowYesNo("Datum iz prošlosti", LR(1503, -1), "lorneTra EDI", False)
                    If gYesNo = ENUM_YES_NO.NO Then Exit Function
                End If
            End If
        End If

        'Local DataTable-------------------------------------------------
        Dim mDataTable As New DataTable("DT")
        mDataTable.Columns.Add("POSS_ID", GetType(Integer))
        mDataTable.Columns.Add("POSS_OBJEKATID", GetType(String))
        mDataTable.Columns.Add("POSS_BROJ", GetType(String))
        mDataTable.Columns.Add("POSS_DATUM", GetType(Date))

        mDataTable.Columns.Add("POSS_ODREZ", GetType(Date))
        mDataTable.Columns.Add("POSS_DOREZ", GetType(Date))
        mDataTable.Columns.Add("POSS_ARTIKAL", GetType(String))
        mDataTable.Columns.Add("POSS_CIJENA", GetType(Decimal))
        mDataTable.Columns.Add("POSS_SOB_ID", GetType(Integer))
        mDataTable.Columns.Add("POSS_GRUPAID", GetType(Integer))
        mDataTable.Columns.Add("POSS_SOB_TIP", GetType(String))
        mDataTable.Columns.Add("POSS_SOB_KAT", GetType(String))
        mDataTable.Columns.Add("POSS_NAPOMENAREZ", GetType(String))

        mDataTable.Columns.Add("POSS_FIRMAID", GetType(String))
        mDataTable.Columns.Add("POSS_AGENCIJAID", GetType(String))
        mDataTable.Columns.Add("POSS_OSOBAID", GetType(String))
        mDataTable.Columns.Add("POSS_STATUS", GetType(Integer))

        mDataTable.Columns.Add("POSS_ODBOR", GetType(Date))
        mDataTable.Columns.Add("POSS_DOBOR", GetType(Date))
        mDataTable.Columns.Add("POSS_NAPOMENABOR", GetType(String))

        mDataTable.Columns.Add("POSS_POM", GetType(Boolean))
        mDataTable.Columns.Add("POSS_DJETE", GetType(Int16))
        mDataTable.Columns.Add("POSS_VRSTADOK", GetType(Integer))
        mDataTable.Columns.Add("POSS_BROJDOK", GetType(String))
        mDataTable.Columns.Add("POSS_STATUSSTAVKE", GetType(Integer))

        mDataTable.Columns.Add("POSS_REFNO", GetType(String))
        mDataTable.Columns.Add("POSS_REZCONF", GetType(Boolean))
        mDataTable.Columns.Add("POSS_CHECKOUT", GetType(Boolean))
        mDataTable.Columns.Add("POSS_SUBJECT", GetType(String))
        mDataTable.Columns.Add("POSS_POPUST", GetType(Decimal))
        mDataTable.Columns.Add("POSS_CIJENAPOPUST", GetType(Decimal))

        mDataTable.Columns.Add("POSS_AGENCIJADUGPOT", GetType(Integer))
        mDataTable.Columns.Add("POSS_POCINJE", GetType(Integer))
        mDataTable.Columns.Add("POSS_KOL", GetType(Integer))
        mDataTable.Columns.Add("POSS_CHECKIN", GetType(Boolean))
        mDataTable.Columns.Add("POSS_OSOBAIME", GetType(String))
        mDataTable.Columns.Add("POSS_ADRESA", GetType(String))
        mDataTable.Columns.Add("POSS_DRZAVAID", GetType(Integer))
        mDataTable.Columns.Add("POSS_DATUMDOK", GetType(Date))
        mDataTable.Columns.Add("POSS_SPOL", GetType(String))
        mDataTable.Columns.Add("POSS_DATROD", GetType(Date))
        mDataTable.Columns.Add("POSS_MJESTOROD", GetType(String))

        mDataTable.Columns.Add("POSS_OTACID", GetType(Integer))

        Dim TmpRow As DataRow
        TmpRow = mDataTable.NewRow
        TmpRow("POSS_ID") = MyID
        TmpRow("POSS_OBJEKATID") = gHotel_ObjekatID
        ' The document number is set to the same value as the ID.
        TmpRow("POSS_BROJ") = MyID

        ' Date columns receive a "date time" string, so the DataRow must convert the concatenated
        ' text into a Date when it is assigned.
        TmpRow("POSS_DATUM") = deDatum.EditValue & " " & teDatum.Text
        TmpRow("POSS_ODREZ") = deOdRez.EditValue & " " & teOdRez.Text
        TmpRow("POSS_DOREZ") = deDoRez.EditValue & " " & teDoRez.Text
        If gboUsluga.EditValue = Nothing Then TmpRow("POSS_ARTIKAL") = "" Else TmpRow("POSS_ARTIKAL") = gboUsluga.EditValue
        TmpRow("POSS_CIJENA") = FMDec(CDec(ceCijena.EditValue), gZ)

        ' Unselected numeric references are stored as 0 and unselected string references as "",
        ' rather than DBNull.
        If gboSoba.Text = "" Then TmpRow("POSS_SOB_ID") = 0 Else TmpRow("POSS_SOB_ID") = gboSoba.EditValue
        If gboDogadjaj.Text = "" Then TmpRow("POSS_GRUPAID") = 0 Else TmpRow("POSS_GRUPAID") = gboDogadjaj.EditValue

        TmpRow("POSS_SOB_TIP") = cboTip.EditValue
        TmpRow("POSS_SOB_KAT") = cboKat.EditValue
        TmpRow("POSS_NAPOMENAREZ") = NullToPrazno(txtNapomenaRez.Text)

        If gboFirma.Text = "" Then TmpRow("POSS_FIRMAID") = "" Else TmpRow("POSS_FIRMAID") = gboFirma.EditValue
        If gboAgencija.Text = "" Then TmpRow("POSS_AGENCIJAID") = "" Else TmpRow("POSS_AGENCIJAID") = gboAgencija.EditValue
        If gboGost.Text = "" Then TmpRow("POSS_OSOBAID") = "" Else TmpRow("POSS_OSOBAID") = gboGost.EditValue
        TmpRow("POSS_STATUS") = cboStatus.EditValue

        ' Stay start and end are written only when both the date and the time are present;
        ' otherwise they become DBNull.
        If deOdBor.EditValue <> Nothing AndAlso teOdBor.EditValue <> Nothing Then
            TmpRow("POSS_ODBOR") = deOdBor.EditValue & " " & teOdBor.Text
        Else
            TmpRow("POSS_ODBOR") = DBNull.Value
        End If

        If deDoBor.EditValue <> Nothing AndAlso teDoBor.EditValue <> Nothing Then
            TmpRow("POSS_DOBOR") = deDoBor.EditValue & " " & teDoBor.Text
        Else
            TmpRow("POSS_DOBOR") = DBNull.Value
        End If

        TmpRow("POSS_NAPOMENABOR") = ""
        TmpRow("POSS_POM") = cePomocniKrevet.EditValue
        TmpRow("POSS_DJETE") = seDjete.EditValue
        TmpRow("POSS_VRSTADOK") = cboVrstaDokumenta.EditValue
        TmpRow("POSS_BROJDOK") = txtBrojDokumenta.Text
        TmpRow("POSS_STATUSSTAVKE") = mStatus


        TmpRow("POSS_REFNO") = txtRefNo.Text
        TmpRow("POSS_REZCONF") = ceConfirmation.EditValue
        TmpRow("POSS_CHECKOUT") = ceCheckOut.EditValue
        TmpRow("POSS_SUBJECT") = Subj
        TmpRow("POSS_POPUST") = FMDec(cePopustPos.EditValue, gZ)
        TmpRow("POSS_CIJENAPOPUST") = FMDec(ceCijenaPopust.EditValue, gZ)
        TmpRow("POSS_AGENCIJADUGPOT") = cboDugujePotrazuje.EditValue
        TmpRow("POSS_POCINJE") = cboPocinjeSa.EditValue
        TmpRow("POSS_KOL") = seKol.EditValue
        TmpRow("POSS_CHECKIN") = ceCheckIn.EditValue
        TmpRow("POSS_OSOBAIME") = txtOsobaIme.Text
        TmpRow("POSS_ADRESA") = txtAdresa.Text

        If cboDrzava.Text = "" Then TmpRow("POSS_DRZAVAID") = 0 Else TmpRow("POSS_DRZAVAID") = cboDrzava.EditValue
        If deDatumDokumenta.EditValue <> Nothing Then TmpRow("POSS_DATUMDOK") = deDatumDokumenta.EditValue Else TmpRow("POSS_DATUMDOK") = DBNull.Value
        If cboSpol.Text = "" Then TmpRow("POSS_SPOL") = "" Else TmpRow("POSS_SPOL") = cboSpol.EditValue
        If deDatRod.EditValue <> Nothing Then TmpRow("POSS_DATROD") = deDatRod.EditValue Else TmpRow("POSS_DATROD") = DBNull.Value
        TmpRow("POSS_MJESTOROD") = txtMjestoRod.Text
        TmpRow("POSS_OTACID") = myOtacID

        mDataTable.Rows.Add(TmpRow)

        Dim mDataSet As New DataSet("DS")
        mDataSet.Tables.Add(mDataTable)
        ' Each save creates its own service client, authenticates with the auto-login credentials
        ' and points the endpoint at the URI resolved for "CloudHotel".
        Dim PosS As New CloudHotel.CloudHotelClient()
        PosS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        PosS.ClientCredentials.UserName.Password = gAutoLoginPassword
        PosS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Dim NewDocID As Integer = 0
        Dim ErrorMsg As String = ""
        Try
            ' The service returns the saved document's ID and reports business errors through
            ' ErrorMsg rather than an exception. A non-empty message aborts the save and leaves
            ' IsNew and MyID unchanged.
            NewDocID = PosS.Posjete_Snimi(gFirmaGUID, IsNew, MyID, mDataSet, ErrorMsg)
            PosS.Close()
            If ErrorMsg <> "" Then
                WarningMessage(ErrorMsg)
                Exit Function
            End If
        Catch err As WebException
            ' Abort, not Close, releases the client after a failure, so a faulted channel does not
            ' raise a second exception. Web failures go to the service message handler, and other
            ' failures go to a plain warning.
            PosS.Abort()
            GlobalServiceMessage("PosjeteSingleWin-Snimi", err.ToString())
            Exit Function
        Catch err As Exception
            PosS.Abort()
            WarningMessage(err.ToString) : Exit Function
        End Try

        ' WasNew is captured before IsNew is cleared so the callback can tell an insert from an
        ' update. Adopting the returned ID makes the next Snimi call update this record instead of
        ' inserting another.
        Dim WasNew As Boolean = IsNew
        IsNew = False
        MyID = NewDocID

        Try
            ' The schedule is refreshed at the form's stored start date if there is one, otherwise
            ' at the stay start, then the reservation start, and with Nothing when no date is set.
            If MyOdDat = Nothing Then
                Dim TmpDat As Date = Nothing
                If deOdBor.EditValue <> Nothing Then
                    TmpDat = CDate(deOdBor.EditValue)
                ElseIf deOdRez.EditValue <> Nothing Then
                    TmpDat = CDate(deOdRez.EditValue)
                End If
                If TmpDat = Nothing Then
                    fHotFrontDesk.PopulateSC(Nothing)
                Else
                    fHotFrontDesk.PopulateSC(TmpDat)
                End If
            Else
                fHotFrontDesk.PopulateSC(MyOdDat)
            End If
        Catch

        End Try

        If Not myCallBack Is Nothing Then myCallBack(NewDocID, WasNew)
        Sviraj("STAVKA")
        Return Saved
    End Function

    ''' <summary>
    ''' Looks up the partner by code through classPartneri and returns its name, with a null name
    ''' turned into an empty string. The instance is disposed once the name has been read.
    ''' </summary>
    Private Function GetPartnerName(ByVal Sifra As String) As String
        Dim result As String = ""

        Dim Prt As New classPartneri(Sifra)
        result = NullToPrazno(Prt.Naziv)
        Prt.Dispose()

        Return result
    End Function

End Class
