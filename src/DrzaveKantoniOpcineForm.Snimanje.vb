' Edits, deletes and saves records on three levels: states (GViewDrzave), cantons (GViewKantoni)
' and municipalities (GViewOpcine), all sharing one set of editor fields. Each Izmjeni routine
' copies the focused grid row into those fields, stores the record id in myDrzava, myKanton or
' myOpcina, clears isNew, sets isDKO to 0, 1 or 2 and locks the window. The matching Snimi routine
' then checks the name, writes the fields into a row of the cache table in
' classDrzaveKantoniOpcine, hands it over for saving and refocuses the grid. The Brisi routines
' delegate deletion and move focus one row up, and deleting a state or canton is refused while the
' grid beneath it shows rows. The layout region keeps the state grid layout in the file putDoXML,
' and the form's size, location and start mode in per-user settings.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Helpers
Imports DevExpress.XtraGrid.Views

Partial Public Class DrzaveKantoniOpcineForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Drzava"

    Private Sub IzmjeniDrzavu()
        ' Editing needs an enabled button and a real data row, meaning a handle of 0 or more. It
        ' is also refused when the displayed id is negative while online, so id -3 is editable
        ' offline but not online. The plain And means the id text is always parsed with CInt, and
        ' that happens before the online check.
        If btnIzmjeniDrzavu.Enabled AndAlso Not GViewDrzave.FocusedRowHandle < 0 AndAlso Not (CInt(GViewDrzave.GetRowCellDisplayText(GViewDrzave.FocusedRowHandle, colDRZAVA_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
            ClearFields()
            ' SnimiDrzavu uses this id as the primary key in Rows.Find, so it must stay unchanged
            ' until the save.
            myDrzava = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colDRZAVA_ID)
            isNew = False
            isDKO = 0
            LockBasicWindow(True)

            Me.lblTIP.Text = myTip11

            ' The shared text boxes hold different columns on each level. For a state,
            ' txtG_POR_BANKA holds ZDR2_BANKA, txtG_SIFOPCINA holds PIO_BANKA and txtPozBroj holds
            ' NEZ30_BANKA. SnimiDrzavu writes each box back to the matching DR_ column, so any
            ' change here must be mirrored there.
            txtG_GRADIME.Text = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colDRZAVAIME)
            txtG_POR_BANKA.Text = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colZDR2_BANKA)
            txtG_POR_RACUN.Text = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colZDR2_RACUN)
            txtG_SIFOPCINA.Text = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colPIO_BANKA)
            txtG_DPSIFRA.Text = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colPIO_RACUN)
            txtPozBroj.Text = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colNEZ30_BANKA)
            txtPosBroj.Text = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colNEZ30_RACUN)
            ceG_Aktivno.Checked = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colD_Aktivno)
            txtK_INVAL_BANKA.Text = NullToPrazno(GViewDrzave.GetFocusedRowCellValue(colDR_OZNAKA))

            ' Stored so that SnimiDrzavu can select the same grid handle again after saving an
            ' existing record.
            myRowIndex = GViewDrzave.FocusedRowHandle
            txtG_GRADIME.Select()
            txtG_GRADIME.Focus()
        End If
    End Sub

#End Region

#Region "Kanton"

    Private Sub IzmjeniKanton()
        If btnIzmjeniKanton.Enabled AndAlso Not GViewKantoni.FocusedRowHandle < 0 AndAlso Not (CInt(GViewKantoni.GetRowCellDisplayText(GViewKantoni.FocusedRowHandle, colKANTON_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
            ClearFields()
            myKanton = GViewKantoni.GetRowCellValue(GViewKantoni.FocusedRowHandle, colKANTON_ID)
            isNew = False
            isDKO = 1
            LockBasicWindow(True)

            Me.lblTIP.Text = myTip22

            txtG_GRADIME.Text = GViewKantoni.GetFocusedRowCellValue(colK_KANTON)
            txtG_POR_BANKA.Text = GViewKantoni.GetFocusedRowCellValue(colK_ZDR98_BANKA)
            txtG_POR_RACUN.Text = GViewKantoni.GetFocusedRowCellValue(colK_ZDR98_RACUN)
            txtG_SIFOPCINA.Text = GViewKantoni.GetFocusedRowCellValue(colK_NEZ70_BANKA)
            txtG_DPSIFRA.Text = GViewKantoni.GetFocusedRowCellValue(colK_NEZ70_RACUN)
            ' No canton column uses this box, and SnimiKanton never reads it.
            txtPozBroj.Text = ""
            ceG_Aktivno.Checked = GViewKantoni.GetFocusedRowCellValue(colK_Aktivno)
            ' K_ENTITET is stored as a position in cboEntitet's item list, which
            ' PopulateCboEntiteti fills from nizEntiteta. SnimiKanton writes SelectedIndex back,
            ' so that list's order must not change.
            cboEntitet.SelectedIndex = GViewKantoni.GetFocusedRowCellValue(colK_ENTITET)

            ' The six invalid and KOM account boxes are used only by cantons, and each value
            ' passes through NullToPrazno before it reaches Text.
            txtK_INVAL_BANKA.Text = NullToPrazno(GViewKantoni.GetFocusedRowCellValue(colK_INVAL_BANKA))
            txtK_INVAL_RACUN.Text = NullToPrazno(GViewKantoni.GetFocusedRowCellValue(colK_INVAL_RACUN))
            txtK_KOM_BANKA.Text = NullToPrazno(GViewKantoni.GetFocusedRowCellValue(colK_KOM_BANKA))
            txtK_KOM_BANKA2.Text = NullToPrazno(GViewKantoni.GetFocusedRowCellValue(colK_KOM_BANKA2))
            txtK_KOM_RACUN.Text = NullToPrazno(GViewKantoni.GetFocusedRowCellValue(colK_KOM_RACUN))
            txtK_KOM_RACUN2.Text = NullToPrazno(GViewKantoni.GetFocusedRowCellValue(colK_KOM_RACUN2))

            myRowIndex = GViewKantoni.FocusedRowHandle
            txtG_GRADIME.Select()
            txtG_GRADIME.Focus()
        End If
    End Sub

#End Region

#Region "Grad"

    Private Sub IzmjeniGrad()
        If btnIzmjeniGrad.Enabled AndAlso Not GViewOpcine.FocusedRowHandle < 0 AndAlso Not (CInt(GViewOpcine.GetRowCellDisplayText(GViewOpcine.FocusedRowHandle, colGRAD_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
            ClearFields()
            myOpcina = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colGRAD_ID)
            isNew = False
            isDKO = 2
            LockBasicWindow(True)

            Me.lblTIP.Text = myTip33

            ' Municipalities reuse txtPozBroj and txtPosBroj for their own POZBROJ and POSBROJ
            ' columns and do not use txtG_DPSIFRA.
            txtG_GRADIME.Text = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colG_GRADIME)
            txtG_POR_BANKA.Text = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colG_POR_BANKA)
            txtG_POR_RACUN.Text = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colG_POR_RACUN)
            txtG_SIFOPCINA.Text = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colG_SIFOPCINA)
            txtPozBroj.Text = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colPozBroj)
            txtPosBroj.Text = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colPosBroj)
            ceG_Aktivno.Checked = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colG_Aktivno)

            myRowIndex = GViewOpcine.FocusedRowHandle
            txtG_GRADIME.Select()
            txtG_GRADIME.Focus()
        End If
    End Sub

#End Region

#Region "Brisi Drzava Kanton Opcina"

    Private Sub BrisiDrzavu()
        ' Any row showing in the canton grid blocks deletion of the state, with warning 231.
        If GViewKantoni.RowCount > 0 Then
            WarningMessage(LR(231))
            Exit Sub
        End If

        ' Uses the same negative-id-while-online guard as editing, so such rows are silently
        ' skipped.
        If Not (CInt(GViewDrzave.GetRowCellDisplayText(GViewDrzave.FocusedRowHandle, colDRZAVA_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
            Dim odgovor As String = ""
            myDrzava = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colDRZAVA_ID)

            myRowIndex = 0
            ' The state set as the firm's DrzavaID can never be deleted.
            If myDrzava = GetFirma.DrzavaID Then
                WarningMessage(LR(520))
                Exit Sub
            End If

            ' In VB, comparing a string with Nothing treats Nothing as an empty string. The delete
            ' is therefore called only when the id gives non-empty text.
            If myDrzava.ToString <> Nothing Then
                myRowIndex = GViewDrzave.FocusedRowHandle
                odgovor = classDrzaveKantoniOpcine.BrisiDrzava(myDrzava)
            End If

            ' An empty reply means success. Focus then moves to the row above, so deleting the row
            ' at handle 3 focuses handle 2. The first row, handle 0, leaves focus where the grid
            ' puts it.
            If odgovor = "" AndAlso (myRowIndex > 0 And dvDrzave.Count > 0) Then
                GViewDrzave.SelectRow(myRowIndex - 1)
                GViewDrzave.FocusedRowHandle = (myRowIndex - 1)
            End If

            ButtonsEnabled()
        End If
    End Sub

    Private Sub BrisiKanton()
        If Not (CInt(GViewKantoni.GetRowCellDisplayText(GViewKantoni.FocusedRowHandle, colKANTON_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
            ' _row holds the canton's state id, not a row index. The check below compares its text
            ' with 12 through implicit conversion and refuses with warning 521.
            Dim _row As Integer = GViewKantoni.GetRowCellValue(GViewKantoni.FocusedRowHandle, colK_DRZAVAID)
            'Zabrana BrisanjA Kantona u BiH
            If _row.ToString = 12 Then
                WarningMessage(LR(521))
                Exit Sub
            End If

            'Provjera da kanton ne bi imao podredjene opcine
            If GViewOpcine.RowCount > 0 Then
                ' Warning 232 is shown, and nothing is deleted.
                WarningMessage(LR(232))
                Exit Sub
            End If

            Dim odgovor As String = ""

            myRowIndex = 0
            myKanton = GViewKantoni.GetRowCellValue(GViewKantoni.FocusedRowHandle, colKANTON_ID)
            If myKanton.ToString <> Nothing Then
                myRowIndex = GViewKantoni.FocusedRowHandle
                odgovor = classDrzaveKantoniOpcine.BrisiKanton(myKanton)
            End If

            ' Focus moves up one row the same way as in BrisiDrzavu. Unlike that routine,
            ' ButtonsEnabled is not called here.
            If odgovor = "" AndAlso (myRowIndex > 0 And dvKantoni.Count > 0) Then
                GViewKantoni.SelectRow(myRowIndex - 1)
                GViewKantoni.FocusedRowHandle = (myRowIndex - 1)
            End If
        End If
    End Sub

    Private Sub BrisiGrad()
        ' Municipalities have no child grid to check, so only the id guard applies before
        ' deletion.
        If Not (CInt(GViewOpcine.GetRowCellDisplayText(GViewOpcine.FocusedRowHandle, colGRAD_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
            Dim odgovor As String = ""
            myRowIndex = 0
            myOpcina = GViewOpcine.GetRowCellValue(GViewOpcine.FocusedRowHandle, colGRAD_ID)
            If myOpcina.ToString <> Nothing Then
                myRowIndex = GViewOpcine.FocusedRowHandle
                odgovor = classDrzaveKantoniOpcine.BrisiGrad(myOpcina)
            End If

            If odgovor = "" AndAlso (myRowIndex > 0 And dvOpcine.Count > 0) Then
                GViewOpcine.SelectRow(myRowIndex - 1)
                GViewOpcine.FocusedRowHandle = (myRowIndex - 1)
            End If
        End If
    End Sub

#End Region

#Region "Snimi Drzava Kanton Opcina"

    Private Sub SnimiDrzavu()
        Dim porukaError As String = ""
        Dim objError As Control = Nothing
        ' The name is the only required field. The message lists the caption from lblG_GRADIME,
        ' and focus goes back to that box.
        If txtG_GRADIME.Text = "" Then
            porukaError = LR(176) & vbNewLine
            porukaError += " - " & Me.lblG_GRADIME.Text & vbNewLine
            objError = txtG_GRADIME
        End If

        If porukaError <> "" Then
            WarningMessage(porukaError & vbNewLine & LR(352))
            objError.Focus()
            Exit Sub
        End If

        Dim newDrzava As DataRow


        If isNew Then
            ' The new row is only created from the cache table's schema here. Whether and how it
            ' is added is left to Snimi_Drzava, which receives isNew.
            newDrzava = classDrzaveKantoniOpcine.cacheDrzave.NewRow()
        Else
            ' Find returns the cached row for myDrzava. AcceptChanges then marks it Unchanged, so
            ' the assignments below are its only pending edits.
            newDrzava = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(myDrzava)
            newDrzava.AcceptChanges()
        End If

        ' The id is written from myDrzava for new records as well, so it must already be set when
        ' isNew is True.
        newDrzava.Item("DRZAVA_ID") = myDrzava
        newDrzava.Item("DR_IME") = txtG_GRADIME.Text
        newDrzava.Item("DR_ZDR2_BANKA") = txtG_POR_BANKA.Text
        newDrzava.Item("DR_ZDR2_RACUN") = txtG_POR_RACUN.Text
        newDrzava.Item("DR_PIO_BANKA") = txtG_SIFOPCINA.Text
        newDrzava.Item("DR_PIO_RACUN") = txtG_DPSIFRA.Text
        newDrzava.Item("DR_NEZ30_BANKA") = txtPozBroj.Text
        newDrzava.Item("DR_NEZ30_RACUN") = txtPosBroj.Text
        newDrzava.Item("DR_AKTIVNO") = ceG_Aktivno.Checked
        newDrzava.Item("DR_OZNAKA") = txtK_INVAL_BANKA.Text

        ' Focus is updated only when the save returns True. A new record is found again by id
        ' through LocateByValue, because its handle is not known in advance.
        If classDrzaveKantoniOpcine.Snimi_Drzava(isNew, newDrzava) Then
            If isNew Then
                myRowIndex = GViewDrzave.LocateByValue(0, colDRZAVA_ID, myDrzava)
            End If
            GViewDrzave.SelectRow(myRowIndex)
            GViewDrzave.FocusedRowHandle = myRowIndex
        End If

        ' The sound, the unlock and the button refresh run whether or not the save succeeded, so
        ' the window never stays locked after a failed save.
        Sviraj("STAVKA")

        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub

    Private Sub SnimiKanton()
        Dim porukaError As String = ""
        Dim objError As Control = Nothing
        If txtG_GRADIME.Text = "" Then
            porukaError = LR(176) & vbNewLine
            porukaError += " - " & Me.lblG_GRADIME.Text & vbNewLine
            objError = txtG_GRADIME
        End If

        If porukaError <> "" Then
            WarningMessage(porukaError & vbNewLine & LR(352))
            objError.Focus()
            Exit Sub
        End If

        Dim newKanton As DataRow

        If isNew Then
            newKanton = classDrzaveKantoniOpcine.cacheKantoni.NewRow()
        Else
            newKanton = classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(myKanton)
            newKanton.AcceptChanges()
        End If

        newKanton.Item("KANTON_ID") = myKanton
        ' The parent state comes from whatever state row is focused at save time. Moving focus in
        ' the state grid while editing would attach the canton to a different state.
        newKanton.Item("DRZAVA_ID") = GViewDrzave.GetFocusedRowCellValue(colDRZAVA_ID)
        newKanton.Item("K_KANTON") = txtG_GRADIME.Text
        newKanton.Item("K_ZDR98_BANKA") = txtG_POR_BANKA.Text
        newKanton.Item("K_ZDR98_RACUN") = txtG_POR_RACUN.Text
        newKanton.Item("K_NEZ70_BANKA") = txtG_SIFOPCINA.Text
        newKanton.Item("K_NEZ70_RACUN") = txtG_DPSIFRA.Text
        ' The entity is saved as the combo's position, which IzmjeniKanton reads back as
        ' SelectedIndex.
        newKanton.Item("K_ENTITET") = cboEntitet.SelectedIndex

        newKanton.Item("K_INVAL_BANKA") = txtK_INVAL_BANKA.Text
        newKanton.Item("K_INVAL_RACUN") = txtK_INVAL_RACUN.Text
        newKanton.Item("K_KOM_BANKA") = txtK_KOM_BANKA.Text
        newKanton.Item("K_KOM_RACUN") = txtK_KOM_RACUN.Text
        newKanton.Item("K_KOM_BANKA2") = txtK_KOM_BANKA2.Text
        newKanton.Item("K_KOM_RACUN2") = txtK_KOM_RACUN2.Text

        newKanton.Item("K_AKTIVNO") = ceG_Aktivno.Checked

        If classDrzaveKantoniOpcine.Snimi_Kanton(isNew, newKanton) Then
            If isNew Then
                myRowIndex = GViewKantoni.LocateByValue(0, colKANTON_ID, myKanton)
            End If
            GViewKantoni.SelectRow(myRowIndex)
            GViewKantoni.FocusedRowHandle = myRowIndex
        End If

        Sviraj("STAVKA")

        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub

    Private Sub SnimiGrad()
        Dim porukaError As String = ""
        Dim objError As Control = Nothing
        If txtG_GRADIME.Text = "" Then
            porukaError = LR(176) & vbNewLine
            porukaError += " - " & Me.lblG_GRADIME.Text & vbNewLine
            objError = txtG_GRADIME
        End If

        If porukaError <> "" Then
            WarningMessage(porukaError & vbNewLine & LR(352))
            objError.Focus()
            Exit Sub
        End If

        Dim newGrad As DataRow

        If isNew Then
            newGrad = classDrzaveKantoniOpcine.cacheGradovi.NewRow()
        Else
            newGrad = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(myOpcina)
            newGrad.AcceptChanges()
        End If

        newGrad.Item("GRAD_ID") = myOpcina
        ' Like the canton's parent state, the parent canton comes from the canton row focused at
        ' save time.
        newGrad.Item("KANTON_ID") = GViewKantoni.GetFocusedRowCellValue(colKANTON_ID)
        newGrad.Item("G_GRADIME") = txtG_GRADIME.Text
        newGrad.Item("G_POR_BANKA") = txtG_POR_BANKA.Text
        newGrad.Item("G_POR_RACUN") = txtG_POR_RACUN.Text
        newGrad.Item("G_SIFOPCINA") = txtG_SIFOPCINA.Text
        newGrad.Item("G_POZBROJ") = txtPozBroj.Text
        newGrad.Item("G_POSBROJ") = txtPosBroj.Text
        newGrad.Item("G_AKTIVNO") = ceG_Aktivno.Checked

        If classDrzaveKantoniOpcine.Snimi_Grad(isNew, newGrad) Then
            If isNew Then
                myRowIndex = GViewOpcine.LocateByValue(0, colGRAD_ID, myOpcina)
            End If
            GViewOpcine.SelectRow(myRowIndex)
            GViewOpcine.FocusedRowHandle = myRowIndex
        End If

        Sviraj("STAVKA")

        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub

#End Region

#Region "Layout"

    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            ' ForceInitialize makes the grid create its columns so that RestoreLayoutFromXml has
            ' something to apply to. Without the XML file, the size and location settings below
            ' are skipped as well.
            GCDrzave.ForceInitialize()
            GViewDrzave.RestoreLayoutFromXml(putDoXML)
            ' A missing settings key or a failed conversion is swallowed, so the values applied
            ' before the error stay in place. For example, StartPosition may already be set when
            ' the size lookup fails.
            Try
                Me.StartPosition = GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Drawing.Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Drawing.Point(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Column filters are cleared first, so the saved layout never restores a filtered grid.
        GViewDrzave.ClearColumnsFilter()
        GViewDrzave.SaveLayoutToXml(putDoXML)

        Dim pom As New classUserSettings(GetUser().UserID, Me.Name.ToString)
        pom.SettingName = "Size"
        pom.Value1 = Me.ClientSize.Width
        pom.Value2 = Me.ClientSize.Height
        ' Settings are saved under the key UserID|form name|setting name, the same keys
        ' LoadUserSettings reads.
        GetUser().UserSettings.Save(pom, GetUser().UserID & "|" & Me.Name.ToString & "|Size")
        pom = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        pom.SettingName = "Location"
        pom.Value1 = Me.Location.X
        pom.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(pom, GetUser().UserID & "|" & Me.Name.ToString & "|Location")
        pom = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        pom.SettingName = "StartUp"
        ' StartUp is saved as 0, which as FormStartPosition is Manual. On the next load the saved
        ' Location is therefore used instead of being overridden.
        pom.Value1 = 0
        pom.Value2 = 0
        GetUser().UserSettings.Save(pom, GetUser().UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            ' Only the layout file is removed, and the form is then closed. The size and location
            ' settings stay stored, but LoadUserSettings ignores them until the file exists again.
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub ceG_Aktivno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ceG_Aktivno.KeyPress
        ' Enter, character 13, is turned into Tab so it moves to the next control. Marking the key
        ' handled stops the check box from also acting on it.
        If CShort(Asc(e.KeyChar)) = 13 Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtG_GRADIME.GotFocus, txtG_SIFOPCINA.GotFocus, txtG_POR_RACUN.GotFocus, txtG_POR_BANKA.GotFocus, txtPosBroj.GotFocus, txtPozBroj.GotFocus, txtG_DPSIFRA.GotFocus
        ' sender is called late-bound, so every control listed in Handles must provide SelectAll.
        ' Getting focus then selects the whole text, and typing replaces it.
        sender.SelectAll()
    End Sub

#End Region

#Region "Kantoni"

    Private Sub PopulateCboEntiteti()
        ' The list is cleared first, so repeated calls do not add duplicates. Each entity's
        ' position becomes the K_ENTITET value stored for cantons.
        cboEntitet.Properties.Items.Clear()
        For Each entitet In nizEntiteta
            cboEntitet.Properties.Items.Add(entitet)
        Next
    End Sub

#End Region

End Class
