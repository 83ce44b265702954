' Handlers of ExOfficeForm's buttons that no code joined: each calls the screen's own methods and
' the header/item classes' save and post routines.
Partial Class ExOfficeForm

    Private Sub btnIzmjeniZaglavlje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnIzmjeniStavku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    ''' <summary>
    ''' Editors are copied into clZag; the date is set only when the editor holds a value, so an
    ''' empty date keeps whatever clZag already held.
    ''' </summary>
    Private Sub btnSnimiZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimiZag.Click
        Dim strMsg As String = ""
        With clZag
            .P02EXZ_OBJEKATID = gHotel_ObjekatID
            .P03EXZ_VN = txtVN.Text
            .P04EXZ_NALOG = txtNalog.Text
            If deDatNalog.EditValue IsNot Nothing Then .P05EXZ_DATNALOG = deDatNalog.EditValue
        End With
        ' A non-empty strMsg after the save is shown as a warning and ends the handler before the
        ' panel is unlocked, so the user can correct the header and save again.
        zagGuid = clZag.SnimiZag(isNew, strMsg)
        If strMsg <> "" Then
            modPomocneFunkcije.WarningMessage(strMsg)
            Exit Sub
        End If
        LockBasicWindow(0)
        ' isLoading is raised only for the reload, so code that checks it can tell the grid is
        ' being refilled rather than the user moving focus.
        isLoading = True
        PopulateGridZaglavlja()
        isLoading = False
    End Sub

    ''' <summary>The item is saved under the focused header; the item panel stays open for the next item.</summary>
    Private Sub SnimiStavku()
        Dim strMsg As String = ""
        With clSta
            ' The item is tied to whichever header row is focused when saving, read from the
            ' grid's EXZ_ID column.
            .P02EXZ_ID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colEXZ_ID)
            .P03EXS_DOK = txtDok.Text
            If deDatum.EditValue IsNot Nothing Then .P04EXS_DATUM = deDatum.EditValue
            .P05EXS_VALUTA1 = LookUpValuta1.EditValue
            .P06EXS_IZNOS1 = ceIznos1.EditValue
            .P07EXS_VALUTA2 = LookUpValuta2.EditValue
            .P08EXS_IZNOS2 = ceIznos2.EditValue
            .P09EXS_PROVIZIJAPOSTO = ceProvizijaPosto.EditValue
            .P10EXS_PROVIZIJA = ceProvizija.EditValue
            .P11EXS_PARTNER = txtPartner.Text
            .P12EXS_IMEPREZIME = txtImePrezime.Text
            .P13EXS_BROJDOK = txtBrojDok.Text
            .P14EXS_NAPOMENA = txtNapomena.Text
        End With
        staGuid = clSta.SnimiStavku(isNew, strMsg)
        If strMsg <> "" Then
            modPomocneFunkcije.WarningMessage(strMsg)
            Exit Sub
        End If
        ' The items grid is refilled for that same focused header, so the new item shows at once.
        PopulateGridStavke(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colEXZ_ID))
        NovaStavka(False)
    End Sub

    Private Sub btnSnimiSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimiSta.Click
        SnimiStavku()
    End Sub

    Private Sub btnSnimiStaZatvori_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
        ' The same save as btnSnimiSta, followed by returning the window to mode 0.
        SnimiStavku()
        LockBasicWindow(0)
    End Sub

    Private Sub btnKnjizi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKnjizi.Click
        ' Posting needs a focused header; clZag is rebuilt from that row's id, so Knjizi works on
        ' the stored header and not on any unsaved editor values.
        If GVZag.FocusedRowHandle >= 0 Then
            zagGuid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colEXZ_ID)
            clZag = New classExOfficeZag(zagGuid)
            clZag.Knjizi(zagGuid, True)
            isLoading = True
            PopulateGridZaglavlja()
            isLoading = False
        End If
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        ' Keeps the user's current grid layout.
        SaveUserSettings()
    End Sub

    Private Sub btnDefaultIzgled_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        ' Drops the saved layout.
        DeleteUserSettings()
    End Sub

End Class
