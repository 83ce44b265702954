''' <summary>
''' A print-options dialog for payroll reports: the caller fills the Friend fields, and at load the
''' form captions its controls according to ENTITET and fills two lookups. When btnPrintaj is
''' clicked, it maps the Grupa choice, the checkboxes and the lookups onto one report constructor
''' and opens a ribbon preview. Option 4 instead sends the individual report by email after a
''' confirmation, then previews a text report listing the sent addresses. Which report classes are
''' reachable depends on ENTITET: 0 uses the first Select Case and any other value uses the second.
''' </summary>
Public Class PlateUpitnaIzvjestajiForm
    ''' <summary>
    ''' PLZID, GODINA, MJESEC, ENTITET and DIO are not set by this form. They must be assigned
    ''' before it is shown, because Load reads ENTITET and every report constructor reads the rest.
    ''' </summary>
    Friend PLZID As Int32
    Friend GODINA As Int16
    Friend MJESEC As Int32
    Friend ENTITET As Int16
    Friend DIO As String
    ''' <summary>
    ''' Passed only to PLMIP1023Specifikacija, when option 1 is chosen with chkNaslovnica checked.
    ''' It stays 0 unless the caller sets it.
    ''' </summary>
    Friend BROJ_ZAPOSLENIH As Integer = 0

    ''' <summary>
    ''' Captions are set before the lookups are filled, and both lookups get their starting values
    ''' ("%" and "0") here. btnPrintaj relies on those values already being present.
    ''' </summary>
    Private Sub PlateUpitnaIzvjestajiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call RESURSI()
        Call PopulateLookupObrJed()
        Call PopulateLookupMIObrJed()
    End Sub

    ''' <summary>
    ''' The Grupa item indexes 0 to 14 are the same numbers btnPrintaj switches on, so reordering
    ''' items here changes which report each choice opens.
    ''' </summary>
    Private Sub RESURSI()
        ' Only ENTITET 0 and 1 get item captions. For any other value the items keep their
        ' designer text, while btnPrintaj still uses its second branch.
        Select Case ENTITET
            Case 0
                Me.Text = LR(848, -1)

                GroupControl1.Text = LR(458, -1)
                Grupa.Properties.Items(0).Description = LR(850, -1) + " (" + LR(1782, -1) + " 2001)"
                Grupa.Properties.Items(1).Description = LR(1782, -1) + " MIP-1023"
                Grupa.Properties.Items(2).Description = LR(842, -1)
                Grupa.Properties.Items(3).Description = LR(849, -1) + " [ObrJed]"
                Grupa.Properties.Items(4).Description = LR(849, -1) + " e-mail"
                Grupa.Properties.Items(5).Description = LR(852, -1) + " [ObrJed]"
                Grupa.Properties.Items(6).Description = LR(994, -1) + " (ZDR.,NEZ. " + LR(2250, -1) + ")  [ObrJed]"
                Grupa.Properties.Items(7).Description = LR(994, -1) + " [ObrJed]"
                Grupa.Properties.Items(8).Description = LR(850, -1) + " (" + LR(1782, -1) + " 2001-A)"
                Grupa.Properties.Items(9).Description = LR(2461, -1) + " (" + LR(1782, -1) + " 2002)"
                Grupa.Properties.Items(10).Description = LR(413, -1)      'Dodaci
                Grupa.Properties.Items(11).Description = LR(23, -1)      'Doprinosi
                Grupa.Properties.Items(12).Description = "RAD - 1"   'RAD1
                Grupa.Properties.Items(13).Description = LR(835, -1)     'Obustave
                Grupa.Properties.Items(14).Description = LR(2461, -1) + " (" + LR(1782, -1) + " 2002-A)"

            ' Items shown as " - " have no matching case in the second branch of btnPrintaj (for
            ' example 1 or 6). Choosing one leaves the report Nothing, so no preview opens.
            Case 1
                Me.Text = LR(848, -1)

                GroupControl1.Text = LR(458, -1)
                Grupa.Properties.Items(0).Description = LR(413, -1) + " [ObrJed]"
                Grupa.Properties.Items(1).Description = " - "
                Grupa.Properties.Items(2).Description = LR(842, -1)
                Grupa.Properties.Items(3).Description = LR(849, -1) + " [ObrJed]"
                Grupa.Properties.Items(4).Description = LR(849, -1) + " e-mail"
                Grupa.Properties.Items(5).Description = LR(852, -1)
                Grupa.Properties.Items(6).Description = " - "
                Grupa.Properties.Items(7).Description = " - "
                Grupa.Properties.Items(8).Description = " - "
                Grupa.Properties.Items(9).Description = " - "
                Grupa.Properties.Items(10).Description = " - "
                Grupa.Properties.Items(11).Description = LR(23, -1)      'Doprinosi
                Grupa.Properties.Items(12).Description = " - "      'RAD1
                Grupa.Properties.Items(13).Description = LR(835, -1)     'Obustave
                Grupa.Properties.Items(14).Description = " - "

        End Select

        ' These captions are set for every ENTITET value, after the Select Case.
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        chkZbirno.Text = LR(401, -1)
        chkNaslovnica.Text = LR(850, -1)
        ceObustavkeSinteticki.Text = LR(565, -1)
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Call Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds exactly one report object, or none, from the current selections, then previews it.
    ''' Exit Sub is reached only when the email confirmation is declined.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim rptUpitnaRep As DevExpress.XtraReports.UI.XtraReport = Nothing

        Dim PLZzaPrint As Int32
        ' When chkZbirno is checked, -1 is passed in place of the single PLZID to every report
        ' except option 12.
        If chkZbirno.Checked = True Then PLZzaPrint = -1 Else PLZzaPrint = PLZID

        Dim OBRJ_PRINT As String = String.Empty

        ' The "%" entry means no filter and becomes an empty string. Any other value is passed
        ' through as the unit filter.
        If LookUpObrJed.EditValue <> "%" Then
            OBRJ_PRINT = LookUpObrJed.EditValue
        End If

        If ENTITET = 0 Then 'fed
            Select Case Me.Grupa.EditValue
                Case 0 'SPEC
                    rptUpitnaRep = New PLSpecifikacijaFBiHReport(PLZzaPrint, MJESEC, GODINA)

                Case 1 'MIP 1023
                    If chkNaslovnica.Checked = False Then
                        rptUpitnaRep = New PLMIP1023Report(PLZzaPrint, MJESEC, GODINA, 0)
                    Else
                        rptUpitnaRep = New PLMIP1023Specifikacija(MJESEC, GODINA, BROJ_ZAPOSLENIH)
                    End If

                Case 2 'zbirni
                    rptUpitnaRep = New PLZbriniReport("ZbirnaKesa", PLZzaPrint, MJESEC, GODINA, 0, DIO, "", Nothing, Nothing, "")

                Case 3 'Pojedinacni
                    rptUpitnaRep = New PLPojedninacniReport("Pojedinacni", PLZzaPrint, MJESEC, GODINA, 0, "", Nothing, Nothing, OBRJ_PRINT)

                Case 4
                    ' The email path needs a Yes answer before anything is sent.
                    Call ShowYesNo("Ova opcija će poslati eMail svim radnicima", "Da li želite nastaviti?", "POTVRDA", False)
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                    Call SetHourGlass(True)

                    Dim PLGODZAPID As Integer = PLZzaPrint

                    ' A combined send is keyed by a negative number built from period and entity,
                    ' with the month in the tens digits and the entity in the units digit. For
                    ' GODINA 1, MJESEC 12 and ENTITET 0 this gives -(10000 + 120 + 0) = -10120.
                    ' GODINA is Int16, but the Integer literal widens the product to Int32.
                    If PLZzaPrint = -1 Then
                        PLGODZAPID = (GODINA * 10000) + (MJESEC * 10) + ENTITET
                        PLGODZAPID = PLGODZAPID * -1
                    End If

                    ' The list of sent addresses is read before the send call, and that text
                    ' becomes the content of the preview shown afterwards.
                    Dim gPoslanEmail As String = classPlateZAG.ListaPoslanihEmailova(PLGODZAPID)


                    ' The report is identified by its class name with a constructor-argument
                    ' array, so the order of the array items must match what PLPojedninacniReport
                    ' expects.
                    Dim c As String = classGKDnevni.Slanje_Emaila_reporta_Pojedinacno("PLPojedninacniReport", New Object() {"Pojedinacni", PLZzaPrint, MJESEC, GODINA, ENTITET, "", 0, 0, "", Nothing}, "PL")
                    Call SetHourGlass(False)
                    ' The preview title is the form caption plus the current short date.
                    rptUpitnaRep = New NotePadReport(Me.Text + " Sent/Poslano:" + FormatDateTime(Now, DateFormat.ShortDate), gPoslanEmail)
                    If c <> "" Then

                    End If

                Case 5 'Za svaku MIslate posebno 
                    rptUpitnaRep = New PLMjestoIsplate("MjestoIsplate", PLZzaPrint, MJESEC, GODINA, 0, DIO, OBRJ_PRINT, LookUpMIObrJed.EditValue)

                Case 6
                    rptUpitnaRep = New PLDoprinosiNalogReport(PLZzaPrint, MJESEC, GODINA, 0, True, OBRJ_PRINT)

                Case 7 'SPEC
                    rptUpitnaRep = New PLSpecifikacijaFBiHRSReport(PLZzaPrint, MJESEC, GODINA)

                Case 8 'UPOV   'Vlasnik
                    rptUpitnaRep = New PLSpecifikacijaVlasnikReport(PLZzaPrint, MJESEC, GODINA, 0)

                Case 9 'DL1
                    rptUpitnaRep = New PLSpecifikacijaRSGlavnaReport("DL1", PLZzaPrint, MJESEC, GODINA, 0, String.Empty, chkZbirno.Checked, "")

                Case 10 'ostale zbirni
                    rptUpitnaRep = New PLMjestoIsplate("Dodaci", PLZzaPrint, MJESEC, GODINA, 0, DIO, OBRJ_PRINT, LookUpMIObrJed.EditValue)

                Case 11 'Doprinosi ZA Mjesec 
                    rptUpitnaRep = New PLDoprinosiNalogReport(PLZzaPrint, MJESEC, GODINA, 0, False, OBRJ_PRINT)

                Case 12
                    ' Option 12 always goes back to the single employee and passes chkZbirno as a
                    ' 0/1 flag instead. The month and year are converted to Integer and String to
                    ' match PLRAD1Report's parameters.
                    PLZzaPrint = PLZID 'vraca vrijednost na jednog zaposlenika
                    Dim c As Integer
                    If Me.chkZbirno.Checked = False Then c = 0 Else c = 1

                    rptUpitnaRep = New PLRAD1Report(PLZzaPrint, CInt(MJESEC), CStr(GODINA), c)

                Case 13
                    rptUpitnaRep = New PLObustave("Obustave", PLZzaPrint, MJESEC, GODINA, 0, DIO, OBRJ_PRINT, ceObustavkeSinteticki.Checked)

                Case 14 'UPOV   'Vlasnik
                    rptUpitnaRep = New PLSpecifikacijaVlasnikReport(PLZzaPrint, MJESEC, GODINA, 1)

            End Select
        Else 'end fed
            ' This is the branch for any ENTITET other than 0. Most reports here get entity
            ' argument 1, but options 5, 10 and 13 pass 0 as in the first branch.
            Select Case Me.Grupa.EditValue
                Case 0 'SPEC
                    ' Unlike the other options, this passes the raw lookup value, so "%" reaches
                    ' the report unchanged.
                    rptUpitnaRep = New PLSpecifikacijaRSGlavnaReport("DL1", PLZzaPrint, MJESEC, GODINA, 1, String.Empty, chkZbirno.Checked, LookUpObrJed.EditValue)

                Case 2 'zbirni
                    rptUpitnaRep = New PLZbriniReport("ZbirnaKesa", PLZzaPrint, MJESEC, GODINA, 1, DIO, "", Nothing, Nothing, "")

                Case 3 'Pojedinacni
                    rptUpitnaRep = New PLPojedninacniRS("Pojedinacni", PLZzaPrint, MJESEC, GODINA, 1, "", Nothing, Nothing, OBRJ_PRINT)

                Case 4
                    Call ShowYesNo("Ova opcija će poslati eMail svim radnicima", "Da li želite nastaviti?", "POTVRDA", False)
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                    Call SetHourGlass(True)

                    Dim PLGODZAPID As Integer = PLZzaPrint

                    If PLZzaPrint = -1 Then
                        PLGODZAPID = (GODINA * 10000) + (MJESEC * 10) + ENTITET
                        PLGODZAPID = PLGODZAPID * -1
                    End If

                    Dim gPoslanEmail As String = classPlateZAG.ListaPoslanihEmailova(PLGODZAPID)

                    ' This is the same flow as the first-branch email option, but it uses the
                    ' PLPojedninacniRS class name and ignores the send call's return value.
                    Call classGKDnevni.Slanje_Emaila_reporta_Pojedinacno("PLPojedninacniRS", New Object() {"Pojedinacni", PLZzaPrint, MJESEC, GODINA, ENTITET, "", 0, 0, "", Nothing}, "PL")
                    Call SetHourGlass(False)
                    rptUpitnaRep = New NotePadReport(Me.Text + " Sent/Poslano:" + FormatDateTime(Now, DateFormat.ShortDate), gPoslanEmail)

                Case 5 'Za svaku MIslate posebno 
                    rptUpitnaRep = New PLMjestoIsplate("MjestoIsplate", PLZzaPrint, MJESEC, GODINA, 0, DIO, OBRJ_PRINT, LookUpMIObrJed.EditValue)

                Case 10 'ostale zbirni
                    rptUpitnaRep = New PLMjestoIsplate("Dodaci", PLZzaPrint, MJESEC, GODINA, 0, DIO, OBRJ_PRINT, LookUpMIObrJed.EditValue)

                Case 13
                    rptUpitnaRep = New PLObustave("Obustave", PLZzaPrint, MJESEC, GODINA, 0, DIO, OBRJ_PRINT, ceObustavkeSinteticki.Checked)

            End Select
        End If

        ' rptUpitnaRep is Nothing when a Grupa value has no case in the active branch, so clicking
        ' then does nothing.
        If rptUpitnaRep IsNot Nothing Then
            rptUpitnaRep.BringToFront()
            ' Passing False as the second argument keeps the print tool from disposing the report
            ' along with the tool. The preview form is brought to front so it is not left behind
            ' this dialog.
            Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(rptUpitnaRep, False)
            Call pt.ShowRibbonPreview()
            pt.PreviewRibbonForm.BringToFront()
        End If

    End Sub

    Private Sub PopulateLookupObrJed()
        ' The True argument is passed to classObrJed's loader. The "%" value set below must exist
        ' in the returned VM column for the starting selection to show.
        LookUpObrJed.Properties.DataSource = classObrJed.PopulateLookupObrJed(True)
        LookUpObrJed.Properties.ValueMember = "VM"
        LookUpObrJed.Properties.DisplayMember = "DM"
        Dim liCompany As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        LookUpObrJed.Properties.Columns.Add(liCompany)
        LookUpObrJed.EditValue = "%"
    End Sub

    ''' <summary>
    ''' Builds a fixed three-row table in memory. The string values "0", "1" and "2" are passed
    ''' as-is to PLMjestoIsplate for options 5 and 10.
    ''' </summary>
    Private Sub PopulateLookupMIObrJed()
        Dim dtPopulate As DataTable = New DataTable()
        dtPopulate.Columns.Add("DM", GetType(String))
        dtPopulate.Columns.Add("VM", GetType(String))

        Dim dr As DataRow = dtPopulate.NewRow()
        dr("DM") = "MI/OJ"
        dr("VM") = "0"
        dtPopulate.Rows.Add(dr)

        dr = dtPopulate.NewRow()
        dr("DM") = "MI"
        dr("VM") = "1"
        dtPopulate.Rows.Add(dr)

        dr = dtPopulate.NewRow()
        dr("DM") = "OJ"
        dr("VM") = "2"
        dtPopulate.Rows.Add(dr)

        LookUpMIObrJed.Properties.DataSource = dtPopulate
        LookUpMIObrJed.Properties.ValueMember = "VM"
        LookUpMIObrJed.Properties.DisplayMember = "DM"
        Dim liCompany As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 80)
        LookUpMIObrJed.Properties.Columns.Add(liCompany)
        ' "0" selects the combined MI/OJ row by default.
        LookUpMIObrJed.EditValue = "0"
    End Sub
End Class
