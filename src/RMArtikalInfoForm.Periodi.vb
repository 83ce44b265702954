' Drives the period and refresh part of the article info form. Resursi fills labels, grid captions
' and menu texts from LR lookups. The period combo and DatumiPrijedlog_Vrati turn a chosen period
' into start and end dates in the two date editors. btnOsvjezi_Click makes sure both dates are
' set, then calls Osvjezi, which fetches the article table from classServisiRM and binds it to
' GControl. Osvjezi also shows or hides the price columns depending on the warehouse radio group,
' keeping their last visible positions in cNC, cVPC and the other c-fields between calls.
Imports DevExpress.XtraGrid

Partial Public Class RMArtikalInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every visible caption comes from an LR lookup, so changing a language entry changes the UI
    ''' without touching this code; a few captions add a fixed suffix such as a key hint or "
    ''' (neto)".
    ''' </summary>
    Private Sub Resursi()

        Me.Text = LR(2255)
        lblGrupa.Text = LR(341)
        lblKupac.Text = LR(495)
        lblProizvodjac.Text = LR(344)
        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(336)
        lblKataloski.Text = LR(340)
        lblZamjenski.Text = LR(2636)
        lblBrend.Text = LR(137)

        rgSkladista.Properties.Items(0).Description = LR(2250)
        rgSkladista.Properties.Items(1).Description = LR(2251)

        'Context meni
        cm_pregledprodajeartikla.Text = LR(2254)
        cm_pregledRezervacija.Text = LR(2258)
        cm_NeproknjizeneFakture.Text = LR(2259)

        ' The CRM journal menu caption joins two lookups behind a fixed "CRM-" prefix.
        CmArtikalZurnalToolStripMenuItem.Text = "CRM-" & LR(346) & " " & LR(2652)

        colSKLADISTE.Caption = LR(1040)
        colART_SIFRA.Caption = LR(181)
        colART_NAZIV.Caption = LR(1118) + " (F7)"
        colART_KATBR.Caption = LR(340)
        colART_NAZIV2.Caption = LR(337)
        colSTANJE.Caption = LR(921)
        colDNEVNIULAZ.Caption = LR(2323)
        colDNEVNIIZLAZ.Caption = LR(2322)
        colREZERVACIJA.Caption = LR(1499)
        colIZLAZ.Caption = LR(56)
        colPRODAJA.Caption = LR(2912)
        colRASPOLOZIVO.Caption = LR(1500)
        colNC.Caption = LR(1081)
        colVPC.Caption = LR(1215)
        colVPCNeto.Caption = LR(1215) & " (neto)"
        colPOPUSTPOS.Caption = LR(1077) + " %"
        colMPC.Caption = LR(1216)
        colMPCNeto.Caption = LR(1216) & " (neto)"
        colART_ZAMJENSKI.Caption = LR(2636) + " (F12)"

        colART_JM.Caption = LR(338)
        colART_GRUPA.Caption = LR(341)
        colART_PROIZVID.Caption = LR(344)

        colPOC.Caption = LR(2747)
        colSKC_OPIS.Caption = LR(2237)

        colRMZ_SKLADISTE.Caption = LR(1040)
        colRMZ_DOK.Caption = LR(451)
        colRMZ_DATDOK.Caption = LR(445)
        colRMZ_PARTNER.Caption = LR(497)
        colRMS_ULAZ.Caption = LR(929)
        colRMS_FC.Caption = LR(1206)

        colRMS_POPUSTPOS.Caption = LR(1077) + " %"
        colRMS_NC.Caption = LR(1081)
        colRMZ_DOKPRATECI.Caption = LR(1276)
        colRMS_ULAZNV.Caption = LR(741)


        gridLookupSifra.Caption = LR(181)
        gridLookupNaziv.Caption = LR(251)

        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)

    End Sub

    Private Sub PopulateCboPeriodi()
        ' Clearing first means that calling this again rebuilds the list instead of adding the
        ' entries twice; the order of nizPerioda must match the Select Case indexes in
        ' DatumiPrijedlog_Vrati.
        Me.cboPeriodi.Properties.Items.Clear()

        For Each it As String In nizPerioda
            cboPeriodi.Properties.Items.Add(it)
        Next

    End Sub

    ''' <summary>
    ''' Fills only the editors that are empty, with the first and last day of the current year, so
    ''' the CDate calls in Osvjezi always get a value and dates the user typed are kept.
    ''' </summary>
    Private Sub DefaultDates()

        If deOdDatuma.EditValue = Nothing Then
            deOdDatuma.EditValue = FMDT(CDate(Year(Now) & "-01-01"), DateFormat.ShortDate)
        End If

        If deDodatuma.EditValue = Nothing Then
            deDodatuma.EditValue = FMDT(CDate("31/12" & "/" & Year(Now)), DateFormat.ShortDate)
        End If

    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged

        ' Skips the update while isLoading is set, so filling the combo during setup does not
        ' overwrite the date editors.
        If isLoading Then Return

        ' The combo index is passed as the period selector, and the function is called twice: Koji
        ' 0 gives the start date and Koji 1 the end date.
        Dim iperiod As Integer = cboPeriodi.SelectedIndex
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(iperiod, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(iperiod, 1), DateFormat.ShortDate)

    End Sub

    ''' <param name="Koji">0 za početni Datum, 1 za krajnji datum</param>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        ' Both dates are worked out on every call and only one is returned. An index outside 0 to
        ' 8 leaves both at the default Date value.
        Dim d1 As Date
        Dim d2 As Date

        ' The date strings below are built day/month/year from the current year y and month m.
        Dim y As Integer = Year(Now)        ' current y,m: tekuca
        Dim m As Integer = Month(Now)
        Select Case MyIndex
            ' For month 3 this gives 1/3/y to 31/3/y. February takes 29 days when y divides by
            ' four.
            Case 0 'specimen for doing current month
                d1 = FormatDateTime(CDate("1" & "/" & m & "/" & y), DateFormat.ShortDate)
                Select Case m
                    Case 1, 3, 5, 7, 8, 10, 12
                        d2 = FormatDateTime(CDate("31" & "/" & m & "/" & y), DateFormat.ShortDate)
                    Case 2
                        If y Mod 4 = 0 Then ' If divides by four then Leap Year
                            d2 = FormatDateTime(CDate("29" & "/" & m & "/" & y), DateFormat.ShortDate)
                        Else
                            d2 = FormatDateTime(CDate("28" & "/" & m & "/" & y), DateFormat.ShortDate)
                        End If
                    Case 4, 6, 9, 11
                        d2 = FormatDateTime(CDate("30" & "/" & m & "/" & y), DateFormat.ShortDate)
                    Case Else
                        d2 = FormatDateTime(CDate("31" & "/" & m & "/" & y), DateFormat.ShortDate)
                End Select

            ' Starts on 1 January of this year and ends today, unlike case 8, which runs to 31
            ' December.
            Case 1 ' this year
                d1 = CDate("01/01/" & Year(Now))
                d1 = FormatDateTime(d1, DateFormat.ShortDate)
                d2 = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2 'previous month
                ' In January the previous month wraps to December of the year before, giving
                ' 1/12/(y-1) to 31/12/(y-1).
                If m = 1 Then
                    m = 12
                    y = y - 1
                Else
                    m = m - 1
                End If
                d1 = FormatDateTime(CDate("1" & "/" & m & "/" & y), DateFormat.ShortDate)
                Select Case m
                    Case 1, 3, 5, 7, 8, 10, 12
                        d2 = FormatDateTime(CDate("31" & "/" & m & "/" & y), DateFormat.ShortDate)
                    Case 2
                        If y Mod 4 = 0 Then ' If divides by four then Leap Year
                            d2 = FormatDateTime(CDate("29" & "/" & m & "/" & y), DateFormat.ShortDate)
                        Else
                            d2 = FormatDateTime(CDate("28" & "/" & m & "/" & y), DateFormat.ShortDate)
                        End If
                    Case 4, 6, 9, 11
                        d2 = FormatDateTime(CDate("30" & "/" & m & "/" & y), DateFormat.ShortDate)
                    Case Else
                        d2 = FormatDateTime(CDate("31" & "/" & m & "/" & y), DateFormat.ShortDate)
                End Select

            Case 3 'previous year
                d1 = FormatDateTime(CDate("1/1/" & y - 1), DateFormat.ShortDate)
                d2 = FormatDateTime(CDate("31/12/" & y - 1), DateFormat.ShortDate)

            Case 4 ' overall
                ' Starts on the fixed date 1/1/2009 and ends today.
                d1 = FormatDateTime(CDate("1/1/" & 2009), DateFormat.ShortDate)
                d2 = FormatDateTime(Now, DateFormat.ShortDate)

            Case 5 ' all but current year
                d1 = FormatDateTime(CDate("1/1/" & 2009), DateFormat.ShortDate)
                ' Same fixed start, ending on 31 December of the previous year.
                d2 = FormatDateTime(CDate("31/12" & "/" & y - 1), DateFormat.ShortDate)

            Case 6 ' tekuca kvartal
                ' Picks the calendar quarter that holds m. For example, m = 5 gives 1/4/y to
                ' 30/6/y.
                Select Case m
                    Case 1, 2, 3
                        d1 = FormatDateTime(CDate("1/1/" & y), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("31/3/" & y), DateFormat.ShortDate)
                    Case 4, 5, 6
                        d1 = FormatDateTime(CDate("1/4/" & y), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("30/6/" & y), DateFormat.ShortDate)
                    Case 7, 8, 9
                        d1 = FormatDateTime(CDate("1/7/" & y), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("30/9/" & y), DateFormat.ShortDate)
                    Case 10, 11, 12
                        d1 = FormatDateTime(CDate("1/10/" & y), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("31/12/" & y), DateFormat.ShortDate)

                End Select

            Case 7 ' prethodni kvartal
                ' The quarter before the one holding m. In months 1 to 3 this goes back to October
                ' to December of y-1, and for m = 5 it is 1/1/y to 31/3/y.
                Select Case m
                    Case 1, 2, 3
                        d1 = FormatDateTime(CDate("1/10/" & y - 1), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("31/12/" & y - 1), DateFormat.ShortDate)
                    Case 4, 5, 6
                        d1 = FormatDateTime(CDate("1/1/" & y), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("31/3/" & y), DateFormat.ShortDate)
                    Case 7, 8, 9
                        d1 = FormatDateTime(CDate("1/4/" & y), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("30/6/" & y), DateFormat.ShortDate)
                    Case 10, 11, 12
                        d1 = FormatDateTime(CDate("1/7/" & y), DateFormat.ShortDate)
                        d2 = FormatDateTime(CDate("30/9/" & y), DateFormat.ShortDate)
                End Select

            Case 8 'this year
                d1 = CDate("01/01/" & Year(Now))
                d1 = FormatDateTime(d1, DateFormat.ShortDate)
                d2 = FormatDateTime(CDate("31/12" & "/" & y), DateFormat.ShortDate)
        End Select

        ' Any Koji other than 0 returns the end date.
        If Koji = 0 Then
            Return d1
        Else
            Return d2
        End If

    End Function
    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click

        ' The focused row handle is saved before the refresh so that the detail grid is reloaded
        ' only if the same handle is still focused afterwards.
        Dim iRed As Integer = GView.FocusedRowHandle

        ' DefaultDates must run before Osvjezi, which converts both editor values with CDate.
        DefaultDates()
        Osvjezi(False)

        ' The handle must still match and must not be the invalid or auto-filter row, because
        ' those hold no article code for PopulateGridNabavke.
        If GView.FocusedRowHandle = iRed AndAlso (GView.FocusedRowHandle <> GridControl.InvalidRowHandle) AndAlso (GView.FocusedRowHandle <> GridControl.AutoFilterRowHandle) Then

            ' Reloads the lower grid for the article code now in the focused row.
            PopulateGridNabavke(GView.GetFocusedRowCellValue(colART_SIFRA))

        End If

    End Sub

    Private Sub Osvjezi(Optional PozivPoPLU As Boolean = False)
        SetHourGlass(True)

        Dim m_Grupa As String
        Dim b As Boolean

        m_Grupa = LookUpGrupa.EditValue
        ' The "%" choice in the group lookup is sent to the service as "0".
        If m_Grupa = "%" Then m_Grupa = "0"

        b = True
        ' Radio index 1 sets b to False. Any other index keeps b True; b goes to the service and
        ' controls the price columns.
        If rgSkladista.SelectedIndex = 1 Then b = False

#Region " Privremeno sloupci "
        If b = True Then

            ' Positions are saved only while a column is visible, so a second refresh with the
            ' columns already hidden does not overwrite the saved indexes with -1.
            If Me.colNC.VisibleIndex <> -1 Then cNC = Me.colNC.VisibleIndex
            If Me.colVPC.VisibleIndex <> -1 Then cVPC = Me.colVPC.VisibleIndex
            If Me.colVPCNeto.VisibleIndex <> -1 Then cVPCNeto = Me.colVPCNeto.VisibleIndex
            If Me.colPOPUSTPOS.VisibleIndex <> -1 Then cPopustPos = Me.colPOPUSTPOS.VisibleIndex
            If Me.colMPC.VisibleIndex <> -1 Then cMPC = Me.colMPC.VisibleIndex
            If Me.colMPCNeto.VisibleIndex <> -1 Then cMPCNeto = Me.colMPCNeto.VisibleIndex

            Me.colNC.VisibleIndex = -1
            Me.colNC.Visible = False
            Me.colVPC.VisibleIndex = -1
            Me.colVPC.Visible = False
            Me.colVPCNeto.VisibleIndex = -1
            Me.colVPCNeto.Visible = False
            Me.colPOPUSTPOS.VisibleIndex = -1
            Me.colPOPUSTPOS.Visible = False
            Me.colMPC.VisibleIndex = -1
            Me.colMPC.Visible = False
            Me.colMPCNeto.VisibleIndex = -1
            Me.colMPCNeto.Visible = False
        Else

            ' The purchase price column comes back only when the user's Profit right is non-zero.
            ' Otherwise it stays hidden and is also removed from the column chooser.
            If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
                Me.colNC.VisibleIndex = -1
                Me.colNC.Visible = False
                Me.colNC.OptionsColumn.ShowInCustomizationForm = False
            Else
                ' Restoring at the saved index puts each column back where it was before it was
                ' hidden.
                Me.colNC.VisibleIndex = cNC
                Me.colNC.Visible = True
            End If
            Me.colVPC.VisibleIndex = cVPC
            Me.colVPC.Visible = True
            Me.colVPCNeto.VisibleIndex = cVPCNeto
            Me.colVPCNeto.Visible = True
            Me.colPOPUSTPOS.VisibleIndex = cPopustPos
            Me.colPOPUSTPOS.Visible = True
            Me.colMPC.VisibleIndex = cMPC
            Me.colMPC.Visible = True
            Me.colMPCNeto.VisibleIndex = cMPCNeto
            Me.colMPCNeto.Visible = True
        End If

#End Region

        Dim dt As DataTable
        Dim OdDatuma As DateTime = CDate(deOdDatuma.EditValue)
        Dim DoDatuma As DateTime = CDate(deDodatuma.EditValue)
        ' With PozivPoPLU set, the rows come from the PLU list passed in from a document and the
        ' filter fields are ignored. Otherwise every filter field and the date range go to the
        ' service.
        If PozivPoPLU Then

            dt = classServisiRM.ArtikalInfo_ZaDokument(ProsljedjeniNizPLUizDokumenta, b, imasPravoKupceVidjeti)
        Else

            dt = classServisiRM.ArtikalInfo_Datumi(txtSifra.Text, txtKataloski.Text, txtNaziv.Text, m_Grupa, b, txtZamjenski.Text, GridLookUpKupac.EditValue, LookUpProizvodjac.EditValue, mruBrend.Text, imasPravoKupceVidjeti, OdDatuma, DoDatuma)
        End If
        If Not dt Is Nothing Then
            ' The record count label shows the row count of the returned table.
            Me.lblBrojRekorda.Text = "Broj rekorda: " & CStr(dt.Rows.Count)
            Me.GControl.DataSource = dt

            If ImaLicencuSofaMM() Then
                ' The warning label is shown only when the row count exactly equals 4000, or 800
                ' without the licence checked by ImaLicencuSofaMM. Its text says the maximum
                ' number of records is shown.
                If dt.Rows.Count = 4000 Then
                    lblMAX.Text = "Maksimalan broj rekorda 4000 prikazan"
                    lblMAX.Visible = True
                Else
                    lblMAX.Visible = False
                End If
            Else
                If dt.Rows.Count = 800 Then
                    lblMAX.Visible = True
                Else
                    lblMAX.Visible = False
                End If
            End If
        Else
            ' A Nothing result empties the grid and shows a count of zero.
            Me.GControl.DataSource = Nothing
            Me.lblBrojRekorda.Text = "Broj rekorda: 0"


        End If
        ' Turns the busy cursor off at the end, after either branch.
        SetHourGlass(False)

    End Sub

End Class
