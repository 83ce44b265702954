' Saves and edits contract records on the form. Snimi validates the entry fields, copies them into
' a row of the grid's DataTable and passes that row to classUgovoriOD.Snimi; the row joins the
' grid only when an ID comes back. The entity and contract-kind radio groups and the non-resident
' box reset the rate fields, and each reset is followed by a recompute from the gross amount.
' Lost-focus handlers look up account, partner and unit codes, open a picker dialog when a code is
' not found, and write the choice back through callbacks. The grid's context menu enables its
' items by whether a row's UG_DDC holds a document, and opens or deletes that document.
Partial Public Class UgovoriODForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub chkNerezidenti_CheckedChanged(sender As Object, e As EventArgs) Handles chkNerezidenti.CheckedChanged
        ' Setting values while the form loads must not trigger a recompute, so the handler exits
        ' while isLoading is set.
        If isLoading Then Return

        ' A non-resident gets zero PIO, ZDR and relief percentages. The tax percentage is left as
        ' it is, and the amounts are then recomputed from ceBruto by the routine for the selected
        ' entity.
        If chkNerezidenti.Checked Then
            cePIOPosto.EditValue = FMDec(0, 2)
            ceZDRPosto.EditValue = FMDec(0, 2)
            ceOlaksicaPosto.EditValue = FMDec(0, 2)

            If rgEntiteti.EditValue = 0 Then
                Preracun(ceBruto)
            Else
                PreracunRS(ceBruto)
            End If
        Else
            ' For a resident the rates depend on the entity. With entity 0 the PIO, ZDR and tax
            ' percentages become 6, 4 and 10, and the relief follows the contract kind.
            If rgEntiteti.EditValue = 0 Then
                cePIOPosto.EditValue = FMDec(6, 2)
                ceZDRPosto.EditValue = FMDec(4, 2)
                cePorezPosto.EditValue = FMDec(10, 2)

                ' Kind 0 gives 20 percent relief, kind 1 gives 30 and kind 2 gives none; any other
                ' value leaves the relief field as it was.
                Select Case rgVrsta.EditValue
                    Case 0
                        ceOlaksicaPosto.EditValue = FMDec(20, 2)
                    Case 1
                        ceOlaksicaPosto.EditValue = FMDec(30, 2)
                    Case 2
                        ceOlaksicaPosto.EditValue = FMDec(0, 2)
                End Select
                Preracun(ceBruto)
            Else
                ' For the other entity, kind 0 carries no PIO or ZDR while kinds 1 and 2 carry 18
                ' and 12.5. The tax is 13 in each of the three cases, and relief is set to zero
                ' below.
                Select Case rgVrsta.EditValue
                    Case 0
                        cePIOPosto.EditValue = FMDec(0, 2)
                        ceZDRPosto.EditValue = FMDec(0, 2)
                        cePorezPosto.EditValue = FMDec(13, 2)
                    Case 1
                        cePIOPosto.EditValue = FMDec(18, 2)
                        ceZDRPosto.EditValue = FMDec(12.5D, 2)
                        cePorezPosto.EditValue = FMDec(13, 2)
                    Case 2
                        cePIOPosto.EditValue = FMDec(18, 2)
                        ceZDRPosto.EditValue = FMDec(12.5D, 2)
                        cePorezPosto.EditValue = FMDec(13, 2)
                End Select

                ceOlaksicaPosto.EditValue = FMDec(0, 2)

                PreracunRS(ceBruto)
            End If
        End If
    End Sub

    Private Sub btnUgovoriTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUgovoriTemplate.ItemClick
        ' Nothing is done on an empty grid or when no row has focus.
        If GView.RowCount = 0 Then Return
        If GView.FocusedRowHandle < 0 Then Return

        Dim mySelektovaniRB As Integer = 0
        Dim mySelektovani As Integer = GView.SelectedRowsCount
        Dim cString As String = ""

        If mySelektovani = 0 Then
            WarningMessage(LR(175))
            Return
        Else

            ' With several rows selected, the UG_ID values are joined with commas in the order
            ' GetSelectedRows returns them; for example, rows holding 7 and 12 give "7,12". Inside
            ' the loop mySelektovani is reused as the row handle.
            If mySelektovani > 1 Then

                Dim selRow As Integer() = GView.GetSelectedRows()
                For Each m As Integer In selRow

                    mySelektovani = m
                    mySelektovaniRB = CInt(GView.GetRowCellValue(mySelektovani, colUG_ID))

                    If String.IsNullOrWhiteSpace(cString) Then
                        cString = CStr(mySelektovaniRB)
                    Else
                        cString = cString & "," & CStr(mySelektovaniRB)
                    End If

                Next
            Else
                ' With exactly one selected row, the ID is read from the focused row rather than
                ' from the selection.
                mySelektovaniRB = CInt(GView.GetFocusedRowCellValue(colUG_ID))
                cString = CStr(mySelektovaniRB)
            End If

            ' The template form is shown without blocking, owned by this form, and receives the ID
            ' list as text.
            Dim Forma As New UgovoriTempleMedju With {.Owner = Me, .myPrint_Tip = 2, .myPrint_Zags = cString}
            Forma.Show()
            Forma.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' Validates the entry fields, then fills a DataTable row and saves it; nothing is written
    ''' while any check fails.
    ''' </summary>
    Private Sub Snimi()
        Dim cString As String = ""
        Dim myControl As Control = Nothing
        Dim row As DataRow

        ' Errors are collected into one message. Missing fields are listed under the LR(176)
        ' heading, written once for the first missing field, and myControl keeps the first failing
        ' control so focus can return to it.
        If txtBroj.Text = "" Then
            cString = LR(176) & vbNewLine
            cString = cString + " - " & lblBroj.Text & vbNewLine
            myControl = txtBroj
        End If

        If txtPartner.Text = "" Then
            If cString = "" Then
                cString = LR(176) & vbNewLine
                myControl = txtPartner
            End If
            cString = cString + " - " & lblPartner.Text & vbNewLine
        End If

        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            If cString = "" Then
                cString = LR(176) & vbNewLine
                myControl = txtObrJed
            End If
            cString = cString + " - " & lblObrJed.Text & vbNewLine
        End If

        ' A numeric net of zero or less goes under a separate LR(177) heading, set off by a blank
        ' line when earlier errors exist; a non-numeric net counts as missing. Example: an empty
        ' number and a net of -5 give the 176 heading with the number label, a blank line, then
        ' the 177 heading with the net label, and focus goes to txtBroj.
        If IsNumeric(ceNeto.EditValue) Then
            If ceNeto.EditValue <= 0D Then
                If cString = "" Then
                    cString = LR(177) & vbNewLine & " - " & lblNeto.Text & vbNewLine
                    myControl = ceNeto
                Else
                    cString = cString & vbNewLine & LR(177) & vbNewLine & " - " & lblNeto.Text & vbNewLine
                End If
            End If
        Else
            If cString = "" Then
                cString = LR(176) & vbNewLine
                myControl = ceNeto
            End If
            cString = cString + " - " & lblNeto.Text & vbNewLine
        End If

        ' A typed code whose name label stayed empty is reported under LR(177); an empty code was
        ' already listed as missing above.
        If String.IsNullOrWhiteSpace(lbnPartner.Text) And Not String.IsNullOrWhiteSpace(txtPartner.Text) Then
            If cString = "" Then
                cString = LR(177) & vbNewLine & " - " & lblPartner.Text & vbNewLine
                myControl = txtPartner
            Else
                cString = cString & vbNewLine & LR(177) & vbNewLine & " - " & lblPartner.Text & vbNewLine
            End If
        End If

        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            If cString = "" Then
                cString = LR(177) & vbNewLine & " - " & lblObrJed.Text & vbNewLine
                myControl = txtObrJed
            Else
                cString = cString & vbNewLine & LR(177) & vbNewLine & " - " & lblObrJed.Text & vbNewLine
            End If
        End If

        ' The message ends with LR(352), and the method exits before any row is touched.
        If Not cString = "" Then
            WarningMessage(cString & vbNewLine & LR(352))
            myControl.Focus()
            Exit Sub
        End If

        ' A new record gets a detached row from the grid's table; an existing one is found by its
        ' key myID.
        If isNew Then
            row = DirectCast(GCC.DataSource, DataTable).NewRow()
        Else
            row = DirectCast(GCC.DataSource, DataTable).Rows.Find(myID)
            ' Accepting the row first makes the values assigned below its only pending changes. A
            ' failed save can then call RejectChanges to bring back the values the row held before
            ' this edit.
            row.AcceptChanges()
        End If

        row("UG_ID") = myID

        row("UG_BROJ") = txtBroj.Text
        row("UG_DATUM") = deDatum.EditValue

        ' Display columns (Entitet, UG_VDOpis, Partner, ObrJed) are filled next to the codes so
        ' the grid shows names without reloading. Entity 0 is shown as FBiH and any other value as
        ' RS.
        row("UG_ENTITET") = rgEntiteti.EditValue
        If rgEntiteti.EditValue = 0 Then
            row("Entitet") = "FBiH"
        Else
            row("Entitet") = "RS"
        End If

        row("UG_VD") = rgVrsta.EditValue
        row("UG_VDOpis") = rgVrsta.Properties.Items(rgVrsta.SelectedIndex).Description

        row("UG_PARTNER") = txtPartner.Text
        row("Partner") = lbnPartner.Text

        row("UG_OBRJED") = txtObrJed.Text
        row("ObrJed") = lbnObrJed.Text


        row("UG_BRUTOII") = ceBrutoII.EditValue
        row("UG_PORV") = ceVoda.EditValue
        row("UG_PORN") = ceNepogode.EditValue
        row("UG_PIOPOSTO") = cePIOPosto.EditValue
        row("UG_PIOIZNOS") = cePIO.EditValue
        row("UG_BRUTO") = ceBruto.EditValue
        row("UG_OLAKSICAPOSTO") = ceOlaksicaPosto.EditValue
        row("UG_OLAKSICAIZNOS") = ceOlaksica.EditValue
        row("UG_OSNOVICA") = ceOsnovica.EditValue
        row("UG_ZDRPOSTO") = ceZDRPosto.EditValue
        row("UG_ZDRIZNOS") = ceZDR.EditValue
        row("UG_OSNOVICAPOREZ") = ceOsnovicaPoreza.EditValue
        row("UG_POREZPOSTO") = cePorezPosto.EditValue
        row("UG_POREZIZNOS") = cePorez.EditValue
        row("UG_NETO") = ceNeto.EditValue


        ' UG_NALOG is cleared only for a new contract, so saving an edited one keeps whatever it
        ' holds.
        If isNew Then
            row("UG_NALOG") = String.Empty
        End If

        row("UG_NAPOMENA") = txtNapomena.Text

        ' An empty date editor is stored as DBNull instead of its EditValue.
        If deDatumZavrsetka.Text = "" Then
            row("UG_DATUMZAVRSETKA") = DBNull.Value
        Else
            row("UG_DATUMZAVRSETKA") = deDatumZavrsetka.EditValue
        End If

        If deDatumIsplate.Text = "" Then
            row("UG_DATUMISPLATE") = DBNull.Value
        Else
            row("UG_DATUMISPLATE") = deDatumIsplate.EditValue
        End If

        row("UG_NAZIVPOSLA") = txtNazivPosla.Text.Trim
        row("UG_VRSTAPOSLA") = cboVrstaPosla.EditValue

        ' Returns -1 on failure; the row is then not added, an edited row is restored, myID is
        ' kept and the window stays in edit mode.
        Dim noviID As Integer = classUgovoriOD.Snimi(row, isNew)

        If Not noviID = -1 Then
            myID = noviID
            ' A new row joins the table only after a successful save.
            If isNew Then
                DirectCast(GCC.DataSource, DataTable).Rows.Add(row)

                ' The added row is located by UG_ID 0, so this relies on myID having been 0 when
                ' the row was filled. The returned ID is then written into the grid cell, and the
                ' row is selected and focused.
                myRowIndex = GView.LocateByValue(0, colUG_ID, 0)
                GView.SetRowCellValue(myRowIndex, colUG_ID, myID)
                GView.ClearSelection()
                GView.SelectRow(myRowIndex)
                GView.FocusedRowHandle = myRowIndex
            End If

            ' Accepting the whole table marks the saved values as unchanged.
            DirectCast(GCC.DataSource, DataTable).AcceptChanges()

            Sviraj("STAVKA")

            LockBasicWindow(False)
            ButtonsEnabled()
        ElseIf Not isNew Then
            row.RejectChanges()
        End If

    End Sub

    Public Delegate Sub ToDoDelegat()

    ''' <summary>
    ''' Selects all text on entry so that typing replaces the whole value; SelectAll is called
    ''' late-bound on sender.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles ceBruto.GotFocus, ceBrutoII.GotFocus, ceNepogodePosto.GotFocus, cePIOPosto.GotFocus, cePorezPosto.GotFocus,
            ceVodaPosto.GotFocus, ceZDRPosto.GotFocus, txtBroj.GotFocus, txtObavezaDJE.GotFocus, txtObavezaNEPOG.GotFocus,
            txtObavezaNETO.GotFocus, txtObavezaNEZ.GotFocus, txtObavezaPIO.GotFocus, txtObavezaPOREZ.GotFocus,
            txtObavezaVODA.GotFocus, txtObavezaZDR.GotFocus, txtObrJed.GotFocus, txtPartner.GotFocus, txtTROSAKDJE.GotFocus,
            txtTROSAKPorez.GotFocus, txtTrosakNEPOG.GotFocus, txtTrosakNETO0.GotFocus, txtTrosakNETO1.GotFocus,
            txtTrosakNETO2.GotFocus, txtTrosakNEZ.GotFocus, txtTrosakPIO.GotFocus, txtTrosakVODA.GotFocus,
            txtTrosakZDR.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub ceNeto_GotFocus(sender As Object, e As EventArgs) Handles ceNeto.GotFocus
        ' ceNeto_LostFocus recomputes only when the net differs from the value it had here.
        decStariNeto = ceNeto.EditValue
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Checks an account code when the field is left. A known code shows its name as the tooltip,
    ''' and an empty field clears the tooltip.
    ''' </summary>
    Private Sub txtKonta_LostFocus(sender As Object, e As EventArgs) _
        Handles txtObavezaDJE.LostFocus, txtObavezaNEPOG.LostFocus, txtObavezaNETO.LostFocus, txtObavezaNEZ.LostFocus,
            txtObavezaPIO.LostFocus, txtObavezaPOREZ.LostFocus, txtObavezaVODA.LostFocus, txtObavezaZDR.LostFocus,
            txtTROSAKDJE.LostFocus, txtTROSAKPorez.LostFocus, txtTrosakNEPOG.LostFocus, txtTrosakNETO0.LostFocus,
            txtTrosakNETO1.LostFocus, txtTrosakNETO2.LostFocus, txtTrosakNEZ.LostFocus, txtTrosakPIO.LostFocus,
            txtTrosakVODA.LostFocus, txtTrosakZDR.LostFocus
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            txt.ToolTip = String.Empty
            Exit Sub
        End If
        cKonto = New classKonta(txt.Text)
        ' An empty name means the account was not found, so the chart of accounts opens with the typed
        ' text; KontoCallback fills the field held in trenutniTXT.
        If cKonto.NazivKonta <> "" Then
            txt.ToolTip = cKonto.NazivKonta
        Else
            Dim f As New KontniPlanForm()
            trenutniTXT = txt
            f.SetKontaCallBack = AddressOf KontoCallback
            ' Text starting with "-" makes the dialog search by name, otherwise by code. Closing
            ' the dialog without OK clears the field and its tooltip.
            If txt.Text.StartsWith("-") Then
                f.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            f.PosiljalacVrijednost = txt.Text
            If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                txt.Text = ""
                txt.ToolTip = String.Empty
            End If
            f.Close()
        End If
        ' cKonto is disposed on both the found and the not-found paths.
        cKonto.Dispose()
    End Sub

    ''' <summary>
    ''' Only the code and the first name are used; naziv2 and tipKonta are ignored.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        trenutniTXT.Text = konto
        trenutniTXT.ToolTip = naziv
    End Sub

    ''' <summary>
    ''' Runs the same lookup for the partner code and shows the name in lbnPartner, which Snimi
    ''' checks to reject an unresolved code.
    ''' </summary>
    Private Sub txtPartner_LostFocus(sender As Object, e As EventArgs) Handles txtPartner.LostFocus
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnPartner.Text = ""
        Else
            Me.cPartner = New classPartneri(txt.Text)
            If Me.cPartner.Naziv <> "" Then
                Me.lbnPartner.Text = Me.cPartner.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                ' Only a leading "-" sets the search mode; otherwise the dialog keeps its own
                ' default.
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnPartner.Text = ""
                End If
                fPar.Close()
            End If
            Me.cPartner.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Called by PartneriForm when a partner is chosen, and fills both the code and the name label.
    ''' </summary>
    Private Sub PartnerCallback(ByVal sifra As String, ByVal Naziv As String)
        txtPartner.Text = sifra
        lbnPartner.Text = Naziv
    End Sub

    ''' <summary>
    ''' Resolves the unit code through classObrJed.GetObrJed. An empty OJ_NAZIV counts as not found
    ''' and opens ObrJedForm, using the same search-mode and cancel rules as the account lookup.
    ''' </summary>
    Private Sub txtObrJed_LostFocus(sender As Object, e As EventArgs) Handles txtObrJed.LostFocus
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        Dim DT As DataRow
        If Not ctl.Text = "" Then
            DT = classObrJed.GetObrJed(ctl.Text)
            If DT("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = DT("OJ_NAZIV")
            Else
                Dim cObrJed = New ObrJedForm
                cObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf Me.ObrJedCallBack)
                If ctl.Text.StartsWith("-") Then
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    cObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                cObrJed.PosiljalacVrijednost = ctl.Text
                If cObrJed.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    ctl.Text = ""
                    lbnObrJed.Text = ""
                End If
                cObrJed.Close()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen unit's code and name, so lbnObrJed passes the unresolved-code check in
    ''' Snimi.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub rgEntiteti_EditValueChanged(sender As Object, e As EventArgs) Handles rgEntiteti.EditValueChanged
        If isLoading Then Return
        ' The rates of the chosen entity are set and recomputed as when the non-resident box changes.
        chkNerezidenti_CheckedChanged(chkNerezidenti, EventArgs.Empty)
    End Sub

    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        ' A row without a document can get one; a row with a document can be opened or have it removed.
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colUG_DDC)) = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_new_temp.Enabled = True
            cm_brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_new_temp.Enabled = False
            cm_brisi.Enabled = True
        End If
    End Sub

    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        ' Nothing is opened when the focused row has no document.
        Dim docStr As String = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colUG_DDC))
        If Not String.IsNullOrWhiteSpace(docStr) Then
            classDocumentManager.Open(docStr)
        End If
    End Sub

    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_brisi.Click
        Dim docStr As String = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colUG_DDC))
        If Not String.IsNullOrWhiteSpace(docStr) Then
            ' The stored value is "archive path/document name".
            Dim ind As Int32 = docStr.IndexOf("/")
            ' Only the first "/" splits the value, so "a/b/c" gives the path "a" and the name
            ' "b/c".
            Dim errStr As String = classDocumentManager.DeleteDocument(docStr.Substring(0, ind), docStr.Substring(ind + 1))
            ' An empty returned string means success. The row's document cell is then cleared and
            ' DOCFLAG set to 0, so the menu next offers a new document; when error text comes
            ' back, the row is left unchanged.
            If String.IsNullOrWhiteSpace(errStr) Then
                GView.SetRowCellValue(GView.FocusedRowHandle, colUG_DDC, String.Empty)
                GView.SetRowCellValue(GView.FocusedRowHandle, colDOCFLAG, 0)
            End If
        End If
    End Sub
End Class
