' Shows a dialog that either saves one payroll hours record or asks the SolreRel service to fill
' in daily hours in bulk. Load fills every lookup first: year, month (coded as 800 + month), part,
' work type, employee and column. For a new record (MyID = -1) it then defaults the date to the
' last day of the chosen month; otherwise it loads the stored record and hides the mode selector.
' The save button branches on rgVrsta: mode 0 goes to Snimi, which sends a one-row DataSet and
' then hands the saved values to MyEvidencijaCallBack, while modes 1 and 2 go to DopuniSateDnevne,
' which calls the bulk service and then invokes myEvidencijaDummy. Each service call builds its
' own client, closes it on success and aborts it on an exception.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
''' <summary>
''' Dialog for one payroll hours entry, or for filling in daily hours for all employees through the
''' SolreRel service.
''' </summary>
Public Class PlateEvidencijaSingle
    ''' <summary>
    ''' -1 marks a new record; any other value is loaded through Evidencija_Load, sent to
    ''' Evidencija_Snimi, and decides insertAction in the save callback.
    ''' </summary>
    Friend MyID As Integer = -1
    ''' <summary>
    ''' Invoked only by Snimi after a successful save, with the saved ID and both the values and the
    ''' display texts, so the caller can show the row without asking the service again.
    ''' </summary>
    Friend MyEvidencijaCallBack As EvidencijaDelegat = Nothing
    ''' <summary>
    ''' Invoked only by DopuniSateDnevne, with (0, True), after the bulk fill succeeds.
    ''' </summary>
    Friend myEvidencijaDummy As GenericSaveDelegat
    ''' <summary>
    ''' Stays True while Load runs, so that chkPrikaziSve_CheckedChanged does not query the employee
    ''' list a second time before Load has filled it.
    ''' </summary>
    Dim isLoading As Boolean = True

    ''' <summary>
    ''' The order matters: DefaultDatum reads the year and month lookups, so they must be filled
    ''' first, and LoadFields assigns values that must exist in the lookups' data sources.
    ''' </summary>
    Private Sub PlateEvidencijaSingle_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Resursi()

        PopulateCBOGodina()
        PopulateCBOMjesec()
        PopulateCBODio()
        PopulateLookUpOsnovice()
        PopulateCBORadnici()
        PopulateCBOKolona()
        If MyID = -1 Then
            DefaultDatum()
            Me.ceSati.EditValue = 0D
            Me.rgVrsta.Visible = True
        Else
            ' An existing record can only be saved as a single entry, so the bulk-fill choices are
            ' hidden.
            Me.rgVrsta.Visible = False
            LoadFields()
        End If
        isLoading = False
    End Sub

#Region "Resursi"
    ''' <summary>
    ''' Sets the captions from localized resources, then applies the Pravo2 right; the same right
    ''' later decides whether the bulk fill may run at all.
    ''' </summary>
    Private Sub Resursi()

        Text = LR(1212, -1) 'Evidencija sati

        btnIzlaz.Text = LR(56, -1) 'Izlaz
        btnSnimi.Text = LR(162, -1) 'Snimi
        lblGodina.Text = LR(853, -1) 'Godina
        lblMjesec.Text = LR(813, -1) 'Mjesec
        lblDio.Text = LR(814, -1) 'Dio
        lblRadnik.Text = LR(256, -1) 'Radnik
        lblVrstaRada.Text = LR(1364, -1) 'Vrsta rada
        lblSati.Text = LR(825, -1) 'Sati
        lblDatum.Text = LR(261, -1) 'Datum
        lblNapomena.Text = LR(543, -1) & "/" & LR(290, -1) 'Napomena/Opis
        chkVerificirano.Text = LR(2974, -1) 'Verificirano
        lblKolona.Text = LR(3219, -1) 'rbr

        ' Pravo2 = 1 locks only the verification checkbox; Pravo2 = 2 disables the GC control
        ' instead.
        If GetUser.UserRights(gFirmaGUID).Pravo2 = 1 Then
            chkVerificirano.Enabled = False ' da ne bi mogao korisnik da ukine verifikaciju ali ne i obrnuto
        ElseIf GetUser.UserRights(gFirmaGUID).Pravo2 = 2 Then
            GC.Enabled = False
        End If

    End Sub
#End Region

#Region "PopulateCBO"
    ''' <summary>
    ''' Builds years 2010 to 2050 as Short values, used for both display and value.
    ''' </summary>
    Private Sub PopulateCBOGodina()

        Dim dt As New DataTable()
        dt.Columns.Add("DM", GetType(Short))
        dt.Columns.Add("VM", GetType(Short))
        Dim datarow As DataRow
        For i As Integer = 2010 To 2050
            datarow = dt.NewRow()
            datarow("DM") = i
            datarow("VM") = i
            dt.Rows.Add(datarow)
        Next
        cboGodina.Properties.DataSource = dt
        cboGodina.Properties.ValueMember = "VM"
        cboGodina.Properties.DisplayMember = "DM"
        Dim DisplayColumn As New LookUpColumnInfo("DM", "DM", 100)
        cboGodina.Properties.Columns.Add(DisplayColumn)

        dt.Dispose()

        ' CShort keeps the EditValue the same type as the Short VM column the lookup matches
        ' against.
        cboGodina.EditValue = CShort(Year(Now))
    End Sub

    ''' <summary>
    ''' Month IDs are 800 + month number, so March is 803; DefaultDatum and Snimi subtract 800 to
    ''' get the calendar month back.
    ''' </summary>
    Private Sub PopulateCBOMjesec()

        cboMjesec.Properties.DataSource = classPlateZAG.GetMjeseci()
        cboMjesec.Properties.ValueMember = "ID"
        cboMjesec.Properties.DisplayMember = "Tip"

        Dim DisplayColumn As New LookUpColumnInfo("Tip", "Tip", 100)
        cboMjesec.Properties.Columns.Add(DisplayColumn)

        ' For example, in October this sets 810.
        cboMjesec.EditValue = 800 + Month(Now)
    End Sub

    ''' <summary>
    ''' Offers parts 1 to 10 as Short values and defaults to part 1 with the Short literal 1S.
    ''' </summary>
    Private Sub PopulateCBODio()
        Dim dt As New DataTable()
        dt.Columns.Add("DM", GetType(Short))
        dt.Columns.Add("VM", GetType(Short))
        Dim datarow As DataRow
        For i As Integer = 1 To 10
            datarow = dt.NewRow()
            datarow("DM") = i
            datarow("VM") = i
            dt.Rows.Add(datarow)
        Next
        cboDio.Properties.DataSource = dt
        cboDio.Properties.ValueMember = "VM"
        cboDio.Properties.DisplayMember = "DM"
        Dim DisplayColumn As New LookUpColumnInfo("DM", "DM", 100)
        cboDio.Properties.Columns.Add(DisplayColumn)

        dt.Dispose()

        cboDio.EditValue = 1S
    End Sub

    ''' <summary>
    ''' Work types come from classPlateSTA.PopulateLookup and are bound through the VM/DM columns of
    ''' the first table.
    ''' </summary>
    Private Sub PopulateLookUpOsnovice()
        Dim dsOsnovice As New DataSet

        dsOsnovice = classPlateSTA.PopulateLookup()

        cboVrstaRada.Properties.DataSource = Nothing
        cboVrstaRada.Properties.Columns.Clear()
        cboVrstaRada.Properties.DataSource = dsOsnovice.Tables(0)
        cboVrstaRada.Properties.ValueMember = "VM"
        cboVrstaRada.Properties.DisplayMember = "DM"
        Dim DisplayColumn As New LookUpColumnInfo("DM", "DM", 100)
        cboVrstaRada.Properties.Columns.Add(DisplayColumn)

        ' Selecting work type 1 by default is wrapped in Try, so a failure there leaves the lookup
        ' without a selection and does not stop Load.
        Try
            cboVrstaRada.EditValue = 1
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the employees from the service, filtered by the user's Pravo2 and by TipZaposleni (1
    ''' when chkPrikaziSve is checked, otherwise 0).
    ''' </summary>
    Private Sub PopulateCBORadnici()
        Dim dsOsnovniPodaci As New DataSet("OsnoviceDodaci")
        Dim ErrMsg As String = String.Empty
        Dim BL_Client As New SolreRel.SolreRelClient
        BL_Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL_Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL_Client.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim TipZaposleni As Short = 0
        If Me.chkPrikaziSve.Checked Then TipZaposleni = 1

        Try
            dsOsnovniPodaci = BL_Client.Evidencija_PopulateCBORadnici(gFirmaGUID,
                                                                    GetUser.UserRights(gFirmaGUID).Pravo2,
                                                                    TipZaposleni,
                                                                    ErrMsg)

            BL_Client.Close()

            ' On an error message or an exception the method leaves before rebinding, so the list
            ' keeps whatever it showed before.
            If Not String.IsNullOrWhiteSpace(ErrMsg) Then
                WarningMessage(ErrMsg)
                Exit Sub
            End If

        Catch ex As Exception
            BL_Client.Abort()
            GlobalServiceMessage("PlateEvidencijaSingle-PopulateCBORadnici", ex.ToString)
            Exit Sub
        End Try

        ' This method runs again from chkPrikaziSve, so the old columns are cleared first;
        ' otherwise the DM column would be added once for each call.
        cboRadnik.Properties.Columns.Clear()
        cboRadnik.Properties.DataSource = Nothing
        cboRadnik.Properties.DataSource = dsOsnovniPodaci.Tables(0)
        cboRadnik.Properties.ValueMember = "VM"
        cboRadnik.Properties.DisplayMember = "DM"
        Dim DisplayColumn As New LookUpColumnInfo("DM", "DM", 100)
        cboRadnik.Properties.Columns.Add(DisplayColumn)
    End Sub

    ''' <summary>
    ''' Fills the fixed list of numbered columns, with values "5" to "18" as strings to match the
    ''' String EV_RBR column.
    ''' </summary>
    Private Sub PopulateCBOKolona()

        Dim dt As New DataTable()
        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("VM", GetType(String))

        Dim datarow As DataRow
        datarow = dt.NewRow()
        ' The empty first row means no column is chosen, and it is the default.
        datarow("DM") = ""
        datarow("VM") = ""
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "5. Prekid rada"
        datarow("VM") = "5"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "7. Vrijeme terenskog rada"
        datarow("VM") = "7"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "8. Vrijeme pripravnosti"
        datarow("VM") = "8"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "9. Vrijeme neprisustva"
        datarow("VM") = "9"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "10. Ostali podaci"
        datarow("VM") = "10"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "11. Praznik"
        datarow("VM") = "11"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "12. Rad na sedmični odmor"
        datarow("VM") = "12"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "13. Noćni rad"
        datarow("VM") = "13"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "14. Prekovremeni rad"
        datarow("VM") = "14"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "15. Sedmični odmor"
        datarow("VM") = "15"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "16. Slobodan dan"
        datarow("VM") = "16"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "17. Godišnji odmor"
        datarow("VM") = "17"
        dt.Rows.Add(datarow)

        datarow = dt.NewRow()
        datarow("DM") = "18. Bolovanje"
        datarow("VM") = "18"
        dt.Rows.Add(datarow)

        cboKolona.Properties.DataSource = dt
        cboKolona.Properties.ValueMember = "VM"
        cboKolona.Properties.DisplayMember = "DM"
        Dim DisplayColumn As New LookUpColumnInfo("DM", "DM", 100)
        cboKolona.Properties.Columns.Add(DisplayColumn)
        dt.Dispose()

        cboKolona.EditValue = ""
    End Sub

#End Region

#Region "Funkcije"
    ''' <summary>
    ''' Builds a "year-month-day" string for the last day of the selected month and converts it with
    ''' CDate.
    ''' </summary>
    Private Sub DefaultDatum()
        'Default datum
        Dim Datum As String = cboGodina.EditValue & "-" & cboMjesec.EditValue - 800 & "-"
        Select Case cboMjesec.EditValue - 800
            Case 4, 6, 9, 11
                Datum &= "30"
            Case 2
                ' For example, year 2024 with month 802 gives "2024-2-29", while 2023 gives
                ' "2023-2-28"; month 805 falls to Case Else and gets "31".
                If (Date.IsLeapYear(cboGodina.EditValue)) Then
                    Datum &= "29"
                Else
                    Datum &= "28"
                End If
            Case Else
                Datum &= "31"
        End Select
        deDatum.EditValue = CDate(Datum)
    End Sub

    ''' <summary>
    ''' Fills the controls from the first row returned by Evidencija_Load for MyID; if the call
    ''' throws, the defaults from Load stay in place.
    ''' </summary>
    Private Sub LoadFields()
        Dim dt As New DataTable
        Dim WCF_Client As New SolreRel.SolreRelClient
        WCF_Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WCF_Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        WCF_Client.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            dt = WCF_Client.Evidencija_Load(gFirmaGUID, Me.MyID).Tables(0)
            WCF_Client.Close()
        Catch ex As Exception
            WCF_Client.Abort()
            GlobalServiceMessage("PlateEvidencijaForm_LoadFields", ex.Message)
            Exit Sub
        End Try

        If Not dt Is Nothing Then
            If dt.Rows.Count > 0 Then
                cboGodina.EditValue = CShort(dt.Rows(0).Item("EV_GODINA"))
                cboMjesec.EditValue = CInt(dt.Rows(0).Item("EV_MJESEC"))
                cboDio.EditValue = CShort(dt.Rows(0).Item("EV_DIO"))
                cboVrstaRada.EditValue = CInt(dt.Rows(0).Item("EV_VRSTARADAID"))
                ' FormatNumber rounds the stored hours to two decimals and returns them as text.
                ceSati.EditValue = FormatNumber(dt.Rows(0).Item("EV_SATI"), 2)
                deDatum.EditValue = dt.Rows(0).Item("EV_DATUM")
                txtNapomena.Text = NullToPrazno(dt.Rows(0).Item("EV_NAPOMENA"))
                ' Any non-empty verifier value counts as verified; Snimi writes either a GUID or
                ' DBNull there.
                If NullToPrazno(dt.Rows(0).Item("EV_VERIFICIRAO")) = "" Then
                    chkVerificirano.Checked = False
                Else
                    chkVerificirano.Checked = True
                End If
                ' An employee ID that the lookup cannot take clears the selection instead of
                ' stopping the load.
                Try

                    cboRadnik.EditValue = NullToPrazno(dt.Rows(0).Item("EV_RADNIKID"))
                Catch
                    cboRadnik.EditValue = Nothing
                End Try

                ' An empty or null EV_RBR maps to the empty "no column" row; any other value is
                ' assigned as stored.
                Try
                    If NullToPrazno(NullToPrazno(dt.Rows(0).Item("EV_RBR"))) = "" Then
                        cboKolona.EditValue = ""
                    Else
                        cboKolona.EditValue = dt.Rows(0).Item("EV_RBR")
                    End If
                Catch
                    cboKolona.EditValue = ""
                End Try

                txtOpis.Text = NullToPrazno(dt.Rows(0).Item("EV_OPIS"))
            End If
        End If


    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
    ''' <summary>
    ''' Mode 0 saves one record; modes 1 and 2 pass their number to the service as Vrsta. Mode 1
    ''' hides and clears the date, so the service gets the default Date value for it.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        Select Case rgVrsta.EditValue
            Case 0
                Snimi()
            Case 1
                DopuniSateDnevne(chkVerificirano.Checked, 1, deDatum.EditValue, cboKolona.EditValue, txtOpis.Text)
            Case 2
                ' Only mode 2 uses a single date, so only mode 2 needs one.
                If deDatum.EditValue = Nothing Then
                    WarningMessage("Upišite datum!")
                    Exit Sub
                End If
                DopuniSateDnevne(chkVerificirano.Checked, 2, deDatum.EditValue, cboKolona.EditValue, txtOpis.Text)
        End Select


    End Sub

    ''' <summary>
    ''' Shows the fields that each mode uses. The bulk modes hide the employee and hours fields and
    ''' set hours to 8, so the hidden value reaches DopuniSateDnevne. Mode 1 also hides and clears
    ''' the date.
    ''' </summary>
    Private Sub rgVrsta_EditValueChanged(sender As Object, e As EventArgs) Handles rgVrsta.EditValueChanged
        If rgVrsta.EditValue = 0 Then
            lblRadnik.Visible = True
            cboRadnik.Visible = True
            lblDatum.Visible = True
            deDatum.Visible = True
            lblSati.Visible = True
            ceSati.Visible = True
        ElseIf rgVrsta.EditValue = 1 Then
            lblRadnik.Visible = False
            cboRadnik.Visible = False
            cboRadnik.EditValue = Nothing
            lblSati.Visible = False
            ceSati.Visible = False
            ceSati.EditValue = 8
            lblDatum.Visible = False
            deDatum.Visible = False
            deDatum.EditValue = Nothing

        Else
            lblRadnik.Visible = False
            cboRadnik.Visible = False
            cboRadnik.EditValue = Nothing
            lblDatum.Visible = True
            deDatum.Visible = True
            lblSati.Visible = False
            ceSati.Visible = False
            ceSati.EditValue = 8
        End If

    End Sub
    ''' <summary>
    ''' A click on the label fills in a default working time, and only when the note is empty.
    ''' </summary>
    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        If txtNapomena.Text = "" Then
            txtNapomena.Text = "08:00-16:00"
        End If
    End Sub

    ''' <summary>
    ''' Reloads the employee list with or without all employees; the check on isLoading skips the
    ''' change made during Load.
    ''' </summary>
    Private Sub chkPrikaziSve_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrikaziSve.CheckedChanged
        If Not isLoading Then
            PopulateCBORadnici()
        End If
    End Sub
#End Region

#Region "Dopuni Sate"
    ''' <summary>
    ''' Asks the service to fill in hours for every employee for the selected year, month and part,
    ''' or for a single date when Vrsta is 2.
    ''' </summary>
    Private Sub DopuniSateDnevne(ByVal bSaVerifikacijom As Boolean, Vrsta As Short, SingleDatum As Date, Kolona As String, Tekst As String)
        ' Pravo2 = 0 may not run a bulk fill; Pravo2 = 1 may run one only without verification.
        ' Both cases return silently.
        If GetUser.UserRights(gFirmaGUID).Pravo2 = 0 Then Exit Sub
        If GetUser.UserRights(gFirmaGUID).Pravo2 = 1 And bSaVerifikacijom Then Exit Sub

        Dim Godina As Integer = 0
        Dim Result As String = ""
        ' A year that cannot be read becomes 0, which leads to the LR(2972) warning at the end.
        Try
            Godina = cboGodina.EditValue
        Catch
            Godina = 0
        End Try

        Dim Sati As Decimal = 0
        Sati = ceSati.EditValue
        ' Zero hours default to 8, so an empty ceSati still fills in full days.
        If Sati = 0 Then Sati = 8

        If Godina > 0 Then
            Dim Mjesec As Integer = cboMjesec.EditValue
            Dim Dio As Integer = cboDio.EditValue
            ' The user's Pravo2 value is sent as PrijavioID.
            Dim PrijavioID As Short = GetUser.UserRights(gFirmaGUID).Pravo2
            Dim WCF_Client As New SolreRel.SolreRelClient
            WCF_Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            WCF_Client.ClientCredentials.UserName.Password = gAutoLoginPassword
            WCF_Client.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

            Try
                Result = WCF_Client.Evidencija_DopuniSateDnevne(gFirmaGUID, Godina, Mjesec, Dio,
                                                             bSaVerifikacijom, cboVrstaRada.EditValue,
                                                             Sati, txtNapomena.Text, PrijavioID, Vrsta, SingleDatum, Kolona, Tekst)

                WCF_Client.Close()
                ' The service reports failure as non-empty text. The dialog then stays open and
                ' the reload callback does not run.
                If Not Result = "" Then
                    WarningMessage("PlateEvidencijaSingle_DopuniSateDnevne:" & Result)
                    Exit Sub
                End If
            Catch ex As Exception
                WCF_Client.Abort()
                GlobalServiceMessage("PlateEvidencijaSingle_DopuniSateDnevne", ex.Message)
                Exit Sub
            End Try

            If Not myEvidencijaDummy Is Nothing Then 'This is called in order to reload data
                myEvidencijaDummy.Invoke(0, True)
            End If
            ' After a successful fill the method returns here, so the warning below is reached
            ' only when the year is 0.
            Me.Close()
            Exit Sub
        End If
        WarningMessage(LR(2972, -1))
    End Sub
#End Region

    ''' <summary>
    ''' Saves the single record: it checks the date and the required fields, sends a one-row DataSet
    ''' to Evidencija_Snimi, then reports the saved values through MyEvidencijaCallBack and closes.
    ''' </summary>
    Private Sub Snimi()

        '1. Datum se ovdje ne unosi singl. On se uzima iz prethodnu definiranog datuma s liste
        If Me.deDatum.Text = "" Then
            ' An empty or unparsable date becomes today's date.
            Me.deDatum.Text = CDate(FormatDateTime(Now, DateFormat.ShortDate))
        Else
            If IsDate(deDatum.Text) = False Then
                deDatum.Text = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            End If
        End If

        '2. Provjera na unos
        Dim StringGreska As String = ""
        ' Lists the caption of every empty required field, so one message names all the missing
        ' fields at once.
        If cboGodina.Text = "" Then StringGreska = StringGreska & lblGodina.Text & vbNewLine
        If cboMjesec.Text = "" Then StringGreska = StringGreska & lblMjesec.Text & vbNewLine
        If cboDio.Text = "" Then StringGreska = StringGreska & lblDio.Text & vbNewLine
        If cboRadnik.Text = "" Then StringGreska = StringGreska & lblRadnik.Text & vbNewLine
        If cboVrstaRada.Text = "" Then StringGreska = StringGreska & lblVrstaRada.Text & vbNewLine
        If Me.deDatum.Text = "" Then StringGreska = StringGreska & lblDatum.Text & vbNewLine
        If Not StringGreska = "" Then
            MsgBox(LR(428, -1) & vbNewLine & StringGreska)
            Exit Sub
        End If
        ' The date must fall in the chosen month and year. For example, 2024-03-15 passes with
        ' month 803 and year 2024 but fails with 804.
        If Month(deDatum.EditValue) <> cboMjesec.EditValue - 800 Or Year(deDatum.EditValue) <> cboGodina.EditValue Then
            WarningMessage("Datum i Godina/Mjesec nisu usklađeni")
            Exit Sub
        End If

        '3.
        Dim PrijavioGUID As New Guid(GetUser.UserID)
        Dim KorisnikPrijavio As String = GetUser.Ime & " " & GetUser.Prezime
        Dim VerificiraoGUID As Guid
        ' Both branches below overwrite this value before it is used.
        Dim KorisnikVerifikovao As String = """"
        If chkVerificirano.Checked = False Then
            VerificiraoGUID = System.Guid.Empty
            KorisnikVerifikovao = ""
        Else
            ' A verified record is attributed to the current user, who is also the one entering
            ' it.
            VerificiraoGUID = PrijavioGUID
            KorisnikVerifikovao = KorisnikPrijavio
        End If

        '4. Isnert-Update
        Dim RVal As Integer = 0

        Dim SnimeniTable As DataTable
        SnimeniTable = New DataTable("DT")
        Dim DS As New DataSet("DS")

        ' The column names and types match the fields that LoadFields reads back from
        ' Evidencija_Load.
        SnimeniTable.Columns.Add("EV_ID", GetType(Integer))
        SnimeniTable.Columns.Add("EV_GODINA", GetType(Short))
        SnimeniTable.Columns.Add("EV_MJESEC", GetType(Short))
        SnimeniTable.Columns.Add("EV_DIO", GetType(Short))
        SnimeniTable.Columns.Add("EV_RADNIKID", GetType(String))
        SnimeniTable.Columns.Add("EV_VRSTARADAID", GetType(Integer))
        SnimeniTable.Columns.Add("EV_SATI", GetType(Decimal))
        SnimeniTable.Columns.Add("EV_PRIJAVIO", GetType(Guid))
        SnimeniTable.Columns.Add("EV_VERIFICIRAO", GetType(Guid))
        SnimeniTable.Columns.Add("EV_DATUM", GetType(Date))
        SnimeniTable.Columns.Add("EV_NAPOMENA", GetType(String))
        SnimeniTable.Columns.Add("EV_RBR", GetType(String))
        SnimeniTable.Columns.Add("EV_OPIS", GetType(String))

        Dim datarowSnimeni As DataRow
        datarowSnimeni = SnimeniTable.NewRow

        datarowSnimeni("EV_ID") = MyID
        datarowSnimeni("EV_GODINA") = cboGodina.EditValue
        datarowSnimeni("EV_MJESEC") = cboMjesec.EditValue
        datarowSnimeni("EV_DIO") = cboDio.EditValue
        datarowSnimeni("EV_RADNIKID") = cboRadnik.EditValue
        datarowSnimeni("EV_VRSTARADAID") = cboVrstaRada.EditValue
        datarowSnimeni("EV_SATI") = ceSati.EditValue
        datarowSnimeni("EV_PRIJAVIO") = PrijavioGUID

        ' An unverified record stores DBNull, which LoadFields later reads as an empty verifier.
        If Not chkVerificirano.Checked Then
            datarowSnimeni("EV_VERIFICIRAO") = DBNull.Value
        Else
            datarowSnimeni("EV_VERIFICIRAO") = New Guid(GetUser.UserID)
        End If

        datarowSnimeni("EV_DATUM") = deDatum.EditValue
        datarowSnimeni("EV_NAPOMENA") = txtNapomena.Text
        datarowSnimeni("EV_RBR") = cboKolona.EditValue
        datarowSnimeni("EV_OPIS") = txtOpis.Text

        SnimeniTable.Rows.Add(datarowSnimeni)
        DS.Tables.Add(SnimeniTable)

        Dim WCF_Client As New SolreRel.SolreRelClient
        WCF_Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WCF_Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        WCF_Client.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' MyID = -1 asks for an insert; the returned RVal is passed to the callback as the
            ' record's ID.
            RVal = WCF_Client.Evidencija_Snimi(gFirmaGUID, Me.MyID, DS)

            WCF_Client.Close()
        Catch ex As Exception
            WCF_Client.Abort()
            GlobalServiceMessage("PlateEvidencijaForm_Snimi", ex.Message)
            Exit Sub
        End Try
        ' DS is disposed only on the success path, because the exception path returns earlier.
        DS.Dispose()

        '5. Callback return
        If Not MyEvidencijaCallBack Is Nothing Then
            Dim insertAction As Boolean
            ' insertAction tells the caller whether to add a new row or update an existing one.
            If MyID = -1 Then insertAction = True Else insertAction = False
            Dim RadnikImePrezime As String = ""
            ' The employee's display name is looked up through classPartneri from the selected ID
            ' and passed to the callback.
            Dim Radnik As New classPartneri(CStr(cboRadnik.EditValue))
            RadnikImePrezime = Radnik.Naziv
            Radnik.Dispose()

            MyEvidencijaCallBack.Invoke(insertAction,
                                     RVal,
                                     cboGodina.EditValue,
                                     cboMjesec.EditValue,
                                     cboMjesec.Text,
                                     cboDio.EditValue,
                                     cboRadnik.EditValue,
                                     RadnikImePrezime,
                                     cboVrstaRada.EditValue,
                                     cboVrstaRada.Text,
                                     PrijavioGUID,
                                     KorisnikPrijavio,
                                     VerificiraoGUID,
                                     KorisnikVerifikovao,
                                     deDatum.EditValue,
                                     txtNapomena.Text,
                                     "",
                                     CDec(ceSati.EditValue))
        End If

        ' The dialog closes only after the service call succeeds; validation failures and
        ' exceptions return earlier and leave it open for correction.
        Me.Close()
    End Sub


End Class
