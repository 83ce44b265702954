' Saves one entry edited in the shared pop-up group GCOsnovice into the Osnovice, Dodaci or
' Obustave table of DSPodataka, after checking its fields. The table is chosen by myPozivalac,
' where 0, 1 and 2 select those tables. LockBasicWindow prepares and shows that pop-up for modes
' 1, 2 and 3, which match the same three kinds, and it disables the rest of the form. Mode 0 hides
' the pop-up and unlocks the form again, and Snimi calls it after a successful save and Preracun.
' Grid key and double-click handlers hand off to the edit and delete routines, and the net and tax
' field handlers write straight into the first PlateStavke row.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data

Partial Public Class ObracunPlataSingleForm
    Inherits XtraForm

    ''' <summary>
    ''' Checks the pop-up fields for the current kind and gathers every problem into one warning
    ''' before anything is written. The first empty required field adds the LR(176) header and
    ''' chooses the control to focus. A zero value adds LR(177) plus the field label and moves the
    ''' focus target to that field. If anything fails, the method exits with the pop-up still open;
    ''' otherwise the row is written, the data is recalculated and the pop-up is closed.
    ''' </summary>
    Private Sub Snimi()

        ' Collects the warning text; it stays empty when every check passes.
        Dim strGreska As String = String.Empty
        ' Control to focus after the warning; each path that adds text either sets it or finds it
        ' already set.
        Dim OCtrl As Control = Nothing

        Dim r As DataRow
        Select Case myPozivalac
            Case 0 'Osnovice
                ' Without a chosen base the row cannot be keyed by PLOS_ID, so this is checked
                ' first and on its own.
                If LookUpOsnovice.EditValue = Nothing Then
                    WarningMessage(LR(175, -1) + " - " + LR(22, -1) + vbNewLine + LR(352, -1))
                    LookUpOsnovice.Focus()

                    Exit Sub
                End If
                ' The base's PLOS_TIP and PLOS_VRSTA from the lookup's current row pick one of
                ' three rules: tip 5, vrsta 0, or any other vrsta.
                Dim tip As Object = LookUpOsnovice.GetColumnValue("PLOS_TIP")
                Dim vrsta As Short = CType(LookUpOsnovice.GetColumnValue("PLOS_VRSTA").ToString, Short)

                If String.IsNullOrEmpty(txtNazivOsnovice.Text) Then
                    strGreska = LR(176, -1) + vbNewLine
                    strGreska += lblNazivOsnovice.Text + vbNewLine
                    OCtrl = txtNazivOsnovice
                End If
                ' For tip 5 only the hours editor is required and must be non-zero; at save time
                ' its value goes into PLSO_STOPA, not PLSO_SATI.
                If CInt(tip) = 5 Then
                    If ceSati.EditValue = Nothing Then
                        If String.IsNullOrEmpty(strGreska) Then
                            strGreska = LR(176, -1) + vbNewLine
                            OCtrl = ceSati
                        End If
                        strGreska += lblSati.Text + vbNewLine
                    ElseIf ceSati.EditValue = 0 Then
                        strGreska += LR(177, -1) + " " + lblSati.Text + vbNewLine
                        OCtrl = ceSati
                    End If
                ElseIf vrsta = 0 Then
                    If ceSati.EditValue = Nothing Then
                        If String.IsNullOrEmpty(strGreska) Then
                            strGreska = LR(176, -1) + vbNewLine
                            OCtrl = ceSati
                        End If
                        strGreska += lblSati.Text + vbNewLine
                    ElseIf ceSati.EditValue = 0 Then
                        strGreska += LR(177, -1) + " " + lblSati.Text + vbNewLine
                        OCtrl = ceSati

                    End If
                    If ceStopa_ili_Iznos.EditValue = Nothing Then
                        ceStopa_ili_Iznos.EditValue = 0D
                    ElseIf ceStopa_ili_Iznos.EditValue = 0 Then
                        ceStopa_ili_Iznos.EditValue = 0D
                    End If

                Else
                    If ceSati.EditValue = Nothing Then
                        ceSati.EditValue = 0
                    End If
                    If ceStopa_ili_Iznos.EditValue = Nothing Then
                        If String.IsNullOrEmpty(strGreska) Then
                            strGreska = LR(176, -1) + vbNewLine
                            OCtrl = ceStopa_ili_Iznos
                        End If
                        strGreska += lblStopa_ili_Iznos.Text + vbNewLine
                    ElseIf ceStopa_ili_Iznos.EditValue = 0 Then
                        strGreska += LR(177, -1) + " " + lblStopa_ili_Iznos.Text + vbNewLine
                        OCtrl = ceStopa_ili_Iznos
                    End If
                End If

                If Not String.IsNullOrEmpty(strGreska) Then
                    WarningMessage(strGreska + LR(352, -1))
                    OCtrl.Focus()
                    Exit Sub

                End If
                ' A new row gets a fresh key from NewInt. An edit looks up the existing row by the
                ' primary key of the focused grid row, so the table needs a primary key for
                ' Rows.Find.
                If isNew Then
                    r = DSPodataka.Tables("Osnovice").NewRow
                    r.Item("ID") = NewInt()
                Else
                    r = DSPodataka.Tables("Osnovice").Rows.Find(GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colID))
                    r.Item("ID") = GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colID)


                End If
                ' PLSO_VRSTA is always written as 0 for this kind.
                r.Item("PLS_ID") = StaID
                r.Item("PLOS_ID") = LookUpOsnovice.EditValue
                r.Item("PLSO_VRSTA") = 0
                r.Item("PLSO_NAZIV") = txtNazivOsnovice.Text
                ' Repeats the tip/vrsta split from the checks above. Of PLSO_SATI, PLSO_STOPA and
                ' PLSO_IZNOS, only the fields that rule uses get editor values; the rest are 0D.
                If CInt(tip) = 5 Then
                    r.Item("PLSO_SATI") = 0D
                    r.Item("PLSO_STOPA") = ceSati.EditValue
                    r.Item("PLSO_IZNOS") = 0D

                ElseIf vrsta = 0 Then
                    r.Item("PLSO_SATI") = ceSati.EditValue
                    r.Item("PLSO_STOPA") = ceStopa_ili_Iznos.EditValue
                    r.Item("PLSO_IZNOS") = 0D
                Else
                    r.Item("PLSO_SATI") = ceSati.EditValue
                    r.Item("PLSO_STOPA") = 0D
                    r.Item("PLSO_IZNOS") = ceStopa_ili_Iznos.EditValue
                End If

                ' Copies the chosen base's attributes from the lookup row into the saved row
                ' alongside its key.
                r.Item("PLOS_MINULI") = LookUpOsnovice.GetColumnValue("PLOS_MINULI")
                r.Item("PLOS_STIM") = LookUpOsnovice.GetColumnValue("PLOS_STIM")
                r.Item("PLOS_VRSTA") = LookUpOsnovice.GetColumnValue("PLOS_VRSTA")
                r.Item("PLOS_TIP") = LookUpOsnovice.GetColumnValue("PLOS_TIP")
                r.Item("PLOS_STOPA") = LookUpOsnovice.GetColumnValue("PLOS_STOPA")
                ' Only new rows are added; an edited row is already in the table and was changed
                ' in place.
                If isNew Then
                    DSPodataka.Tables("Osnovice").Rows.Add(r)
                End If
                ' Accepts every pending change in the whole dataset, so all rows in all its tables
                ' return to Unchanged and their RowState no longer marks this insert or edit.
                DSPodataka.AcceptChanges()
            Case 1 'Dodaci
                ' For supplements the lookup lists supplements, filled by
                ' PopulateLookUpOsnovice(1) in LockBasicWindow mode 2.
                If LookUpOsnovice.EditValue = Nothing Then
                    WarningMessage(LR(175, -1) + " - " + LR(23, -1) + vbNewLine + LR(352, -1))
                    LookUpOsnovice.Focus()
                    Exit Sub
                End If
                ' Only the value editor is checked here, and it is stored as PLSD_IZNOS; mode 2
                ' relabels it with LR(709).
                If ceSati.EditValue = Nothing Then
                    If String.IsNullOrEmpty(strGreska) Then
                        strGreska = LR(176, -1) + vbNewLine
                        OCtrl = ceSati
                    End If
                    strGreska += lblSati.Text + vbNewLine
                ElseIf ceSati.EditValue = 0 Then
                    strGreska += LR(177, -1) + " " + lblSati.Text + vbNewLine
                    OCtrl = ceSati
                End If
                If Not String.IsNullOrEmpty(strGreska) Then
                    WarningMessage(strGreska + LR(352, -1))
                    OCtrl.Focus()
                    Exit Sub

                End If
                If isNew Then
                    r = DSPodataka.Tables("Dodaci").NewRow
                    r.Item("ID") = NewInt()
                Else
                    r = DSPodataka.Tables("Dodaci").Rows.Find(GViewDodaci.GetRowCellValue(GViewDodaci.FocusedRowHandle, colIDDodaci))
                    r.Item("ID") = GViewDodaci.GetRowCellValue(GViewDodaci.FocusedRowHandle, colIDDodaci)


                End If

                r.Item("PLS_ID") = StaID
                r.Item("PLD_ID") = LookUpOsnovice.EditValue
                r.Item("PLSD_IZNOS") = ceSati.EditValue
                ' The name is taken from the lookup's displayed text, not typed in.
                r.Item("PLSD_NAZIV") = LookUpOsnovice.Text
                If isNew Then
                    DSPodataka.Tables("Dodaci").Rows.Add(r)
                End If

                DSPodataka.AcceptChanges()


            Case 2 'Obustave
                ' Deductions need four values: a description in the name box, a non-zero amount, a
                ' reference number and an account number.
                If String.IsNullOrEmpty(txtNazivOsnovice.Text) Then
                    strGreska = LR(176, -1) + vbNewLine
                    strGreska += lblNazivOsnovice.Text + vbNewLine
                    OCtrl = txtNazivOsnovice
                End If
                If ceStopa_ili_Iznos.EditValue = Nothing Then
                    If String.IsNullOrEmpty(strGreska) Then
                        strGreska = LR(176, -1) + vbNewLine
                        OCtrl = ceStopa_ili_Iznos
                    End If
                    strGreska += lblStopa_ili_Iznos.Text + vbNewLine
                ElseIf ceStopa_ili_Iznos.EditValue = 0 Then
                    strGreska += LR(177, -1) + " " + lblStopa_ili_Iznos.Text + vbNewLine
                    OCtrl = ceStopa_ili_Iznos
                End If
                If String.IsNullOrEmpty(txtPozivNaBroj.Text) Then
                    If String.IsNullOrEmpty(strGreska) Then
                        strGreska = LR(176, -1) + vbNewLine
                        OCtrl = txtPozivNaBroj
                    End If
                    strGreska += lblPozivNaBroj.Text + vbNewLine
                End If
                If String.IsNullOrEmpty(txtBrojRacuna.Text) Then
                    If String.IsNullOrEmpty(strGreska) Then
                        strGreska = LR(176, -1) + vbNewLine
                        OCtrl = txtBrojRacuna
                    End If
                    strGreska += lblBrojRacuna.Text + vbNewLine
                End If
                If Not String.IsNullOrEmpty(strGreska) Then
                    WarningMessage(strGreska + LR(352, -1))
                    OCtrl.Focus()
                    Exit Sub

                End If
                ' A new deduction is not tied to a loan: PLO_KREDITID is 0, and both partner and
                ' worker come from PLS_RADNIK of the first PlateStavke row. The amount also
                ' becomes Uplaceno and KR_IZNOSRATE.
                If isNew Then
                    r = DSPodataka.Tables("Obustave").NewRow
                    r.Item("PLO_ID") = NewInt()
                    r.Item("PLO_KREDITID") = 0
                    r.Item("KR_POCETNOSTANJE") = 0D
                    r.Item("PLO_PARTNERID") = DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_RADNIK")
                    r.Item("Uplaceno") = ceStopa_ili_Iznos.EditValue
                    r.Item("KR_POCETNOSTANJE") = 0D
                    r.Item("KR_KAOPOSTOTAK") = False
                    r.Item("KR_DODAJESENAPOCETNO") = False
                    r.Item("KR_RADNIKID") = DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_RADNIK")
                    r.Item("KR_IZNOSRATE") = ceStopa_ili_Iznos.EditValue

                Else
                    ' On edit the key and loan-related columns are copied back from the focused
                    ' grid row, so the loan link and opening balance stay as they were.
                    r = DSPodataka.Tables("Obustave").Rows.Find(GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_ID))
                    r.Item("PLO_ID") = GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_ID)
                    r.Item("PLO_KREDITID") = GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_KREDITID)
                    r.Item("KR_POCETNOSTANJE") = GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colKR_POCETNOSTANJE)
                    r.Item("PLO_PARTNERID") = GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_PARTNERID)
                End If
                ' These fields are written for both new and edited deductions; the description box
                ' doubles as PLO_OPIS.
                r.Item("PLS_ID") = StaID
                r.Item("PLO_IZNOSRATE") = ceStopa_ili_Iznos.EditValue
                r.Item("PLO_OPIS") = txtNazivOsnovice.Text
                r.Item("PLO_POZIVNABROJ") = txtPozivNaBroj.Text
                r.Item("PLO_BROJRACUNA") = txtBrojRacuna.Text
                If isNew Then
                    DSPodataka.Tables("Obustave").Rows.Add(r)
                End If
                DSPodataka.AcceptChanges()
        End Select


        ' Runs only after a successful save, because every failed check above exits earlier.
        ' Recalculates with the new entry, then mode 0 hides the pop-up and unlocks the form.
        Preracun(False)


        LockBasicWindow(0)
    End Sub

    ''' <summary>
    ''' Enter edits the focused base and Delete removes it.
    ''' </summary>
    Private Sub GViewOsnovice_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewOsnovice.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniOsnovicu()
            Case Keys.Delete
                BrisiOsnovicu()
        End Select

    End Sub

    ''' <summary>
    ''' A left double-click edits only real data rows; the RowHandle check skips rows whose handle
    ''' is negative.
    ''' </summary>
    Private Sub GViewOsnovice_RowClick(sender As Object, e As RowClickEventArgs) Handles GViewOsnovice.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                IzmjeniOsnovicu()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter edits the focused deduction and Delete removes it.
    ''' </summary>
    Private Sub GViewObustave_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewObustave.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniObustavu()
            Case Keys.Delete
                BrisiObustavu()
        End Select
    End Sub

    ''' <summary>
    ''' Like the base grid, a left double-click on a data row opens the deduction for editing.
    ''' </summary>
    Private Sub GViewObustave_RowClick(sender As Object, e As RowClickEventArgs) Handles GViewObustave.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                IzmjeniObustavu()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter edits the focused supplement and Delete removes it.
    ''' </summary>
    Private Sub GViewDodaci_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewDodaci.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniDodatak()
            Case Keys.Delete
                BrisiDodatak()
        End Select
    End Sub


    ''' <summary>
    ''' A left double-click on a supplement data row opens it for editing.
    ''' </summary>
    Private Sub GViewDodaci_RowClick(sender As Object, e As RowClickEventArgs) Handles GViewDodaci.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                IzmjeniDodatak()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Mode 0 closes the pop-up and re-enables the grids, buttons and cash field. Modes 1 to 3 fill
    ''' and show the pop-up for bases, supplements or deductions and disable everything behind it,
    ''' so only the pop-up can be used until mode 0 is called.
    ''' </summary>
    Private Sub LockBasicWindow(Ulaz As Short)
        Select Case Ulaz
            Case 0
                ' Clearing the lookup makes the next save's first check fail until a new base or
                ' supplement is chosen.
                LookUpOsnovice.EditValue = Nothing
                GCOsnovice.Visible = False
                PanelControl1.Enabled = True
                GCCDodaci.Enabled = True
                GCCObustave.Enabled = True
                GCCOsnovice.Enabled = True
                PanelDole.Enabled = True
                btnIzmjeniDodatak.Enabled = True
                btnIzmjeniObustavu.Enabled = True
                btnIzmjeniOsnovicu.Enabled = True
                btnNovaObustava.Enabled = True
                btnNovaOsnovica.Enabled = True
                btnNoviDodatak.Enabled = True
                btnSnimiRadnik.Enabled = True
                btnOtkaziRadnik.Enabled = True
                lblCash.Enabled = True
                txtCash.Enabled = True
            Case 1 'Osnovica
                ' Fills the lookup with bases; mode 2 passes 1 for supplements, and mode 3 does
                ' not use the lookup.
                PopulateLookUpOsnovice(0)
                GCOsnovice.Text = LR(22, -1)
                lblNazivOsnovice.Text = LR(336, -1)
                ' Centers the pop-up on the form using integer division. For example, a form 1000
                ' wide and a group 400 wide give x = 500 - 200 = 300.
                GCOsnovice.Location = New System.Drawing.Point((Me.Width \ 2 - GCOsnovice.Width \ 2), (Me.Height \ 2 - GCOsnovice.Height \ 2))
                GCOsnovice.Visible = True
                PanelControl1.Enabled = False
                GCCDodaci.Enabled = False
                GCCObustave.Enabled = False
                GCCOsnovice.Enabled = False
                PanelDole.Enabled = False
                btnIzmjeniDodatak.Enabled = False
                btnIzmjeniObustavu.Enabled = False
                btnIzmjeniOsnovicu.Enabled = False
                btnNovaObustava.Enabled = False
                btnNovaOsnovica.Enabled = False
                btnNoviDodatak.Enabled = False
                btnSnimiRadnik.Enabled = False
                btnOtkaziRadnik.Enabled = False
                lblCash.Enabled = False
                txtCash.Enabled = False
                ' Mode 1 shows the lookup and hides the reference and account fields, which only
                ' deductions use.
                LookUpOsnovice.Focus()
                LookUpOsnovice.Visible = True
                lblPozivNaBroj.Visible = False
                txtPozivNaBroj.Visible = False
                lblBrojRacuna.Visible = False
                txtBrojRacuna.Visible = False
            Case 2 'Dodaci
                PopulateLookUpOsnovice(1)
                GCOsnovice.Text = LR(23, -1)
                GCOsnovice.Location = New System.Drawing.Point((Me.Width \ 2 - GCOsnovice.Width \ 2), (Me.Height \ 2 - GCOsnovice.Height \ 2))
                GCOsnovice.Visible = True
                PanelControl1.Enabled = False
                GCCDodaci.Enabled = False
                GCCObustave.Enabled = False
                GCCOsnovice.Enabled = False
                PanelDole.Enabled = False
                btnIzmjeniDodatak.Enabled = False
                btnIzmjeniObustavu.Enabled = False
                btnIzmjeniOsnovicu.Enabled = False
                btnNovaObustava.Enabled = False
                btnNovaOsnovica.Enabled = False
                btnNoviDodatak.Enabled = False
                btnSnimiRadnik.Enabled = False
                btnOtkaziRadnik.Enabled = False
                lblCash.Enabled = False
                txtCash.Enabled = False
                ' Supplements need only the lookup and one value, so the name and rate fields are
                ' hidden and the hours editor is reused for the amount.
                LookUpOsnovice.Visible = True
                lblNazivOsnovice.Visible = False
                txtNazivOsnovice.Visible = False
                lblPozivNaBroj.Visible = False
                txtPozivNaBroj.Visible = False
                ceStopa_ili_Iznos.Visible = False
                lblStopa_ili_Iznos.Visible = False
                lblSati.Text = LR(709, -1)
                ceSati.Visible = True
                lblSati.Visible = True
                lblBrojRacuna.Visible = False
                txtBrojRacuna.Visible = False
                LookUpOsnovice.Focus()
            ' Deductions have no lookup; the name box holds the description, the rate editor holds
            ' the amount, and the reference and account fields are shown.
            Case 3 'Obustave
                GCOsnovice.Text = LR(835, -1)
                lblNazivOsnovice.Text = LR(337, -1)
                GCOsnovice.Location = New System.Drawing.Point((Me.Width \ 2 - GCOsnovice.Width \ 2), (Me.Height \ 2 - GCOsnovice.Height \ 2))
                GCOsnovice.Visible = True
                PanelControl1.Enabled = False
                GCCDodaci.Enabled = False
                GCCObustave.Enabled = False
                GCCOsnovice.Enabled = False
                PanelDole.Enabled = False
                btnIzmjeniDodatak.Enabled = False
                btnIzmjeniObustavu.Enabled = False
                btnIzmjeniOsnovicu.Enabled = False
                btnNovaObustava.Enabled = False
                btnNovaOsnovica.Enabled = False
                btnNoviDodatak.Enabled = False
                btnSnimiRadnik.Enabled = False
                btnOtkaziRadnik.Enabled = False
                lblCash.Enabled = False
                txtCash.Enabled = False
                LookUpOsnovice.Visible = False
                lblSati.Visible = False
                ceSati.Visible = False
                lblStopa_ili_Iznos.Text = LR(1900, -1)
                lblNazivOsnovice.Visible = True
                txtNazivOsnovice.Visible = True
                lblStopa_ili_Iznos.Visible = True
                ceStopa_ili_Iznos.Visible = True
                lblPozivNaBroj.Visible = True
                txtPozivNaBroj.Visible = True
                lblBrojRacuna.Visible = True
                txtBrojRacuna.Visible = True
                txtNazivOsnovice.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' SelectAll is called late-bound on sender, so every control listed in Handles must expose
    ''' SelectAll.
    ''' </summary>
    Private Sub txtBoxovi_GotFocus(sender As Object, e As EventArgs) Handles txtNazivOsnovice.GotFocus, txtBrojRacuna.GotFocus, txtPozivNaBroj.GotFocus, txtNeto.GotFocus, cePorezPosto.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Rewrites the net field with two decimals, treating empty as 0, and stores that text in
    ''' PLS_NETO. A zero net makes cash equal supplements minus deductions; for example,
    ''' PLS_OBUSTAVE 50 and PLS_DODACI 20 give PLS_CASH -30.
    ''' </summary>
    Private Sub txtNeto_LostFocus(sender As Object, e As EventArgs) Handles txtNeto.LostFocus
        If String.IsNullOrEmpty(txtNeto.Text) Then
            txtNeto.Text = FMDec(0D, 2)
        Else
            txtNeto.Text = FMDec(CDec(txtNeto.Text), 2)
        End If
        DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_NETO") = txtNeto.Text
        If CDec(txtNeto.Text) = 0 Then
            DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_CASH") = (0D - DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_OBUSTAVE")) + DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_DODACI")
            txtCash.Text = FMDec(CDec(DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_CASH")), 2)
            Preracun(False) 'Mora U Drugom modu da se radi
        End If
    End Sub

    ''' <summary>
    ''' Stores the tax percent. Only a zero percent also clears the tax amount and triggers a
    ''' recalculation here.
    ''' </summary>
    Private Sub cePorezPosto_LostFocus(sender As Object, e As EventArgs) Handles cePorezPosto.LostFocus
        DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_POR_POSTO") = cePorezPosto.EditValue
        If cePorezPosto.EditValue = 0D Then
            DSPodataka.Tables("PlateStavke").Rows(0).Item("PLS_POR_IZNOS") = 0D
            txtPorezIznos.Text = FMDec(0D, 2)
            Preracun(False) 'Mora U Drugom modu da se radi
        End If

    End Sub

    ''' <summary>
    ''' Records the tax base as it was before editing, with non-numeric text recorded as 0, in
    ''' oldOsnovicePoreza.
    ''' </summary>
    Private Sub txtOsnovicePoreza_GotFocus(sender As Object, e As EventArgs) Handles txtOsnovicePoreza.GotFocus
        If IsNumeric(txtOsnovicePoreza.Text) Then
            oldOsnovicePoreza = CDec(txtOsnovicePoreza.Text)
        Else
            oldOsnovicePoreza = 0
        End If
    End Sub


End Class
