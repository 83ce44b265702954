' Maintains client kinds grouped under seven fixed client types: the type grid is filled once, and
' the kind grid is reloaded whenever a different type gets focus. New and edit switch the form
' into an edit mode in which both grids are hidden and the tab control xTC is shown. In edit mode
' the print button saves and the exit button cancels. myID carries -1 for a new kind, or the VR_ID
' being edited, from Izmjeni or btnNovi into Snimi. After a save or delete the grid's DataTable is
' changed in place instead of being reloaded.
Imports LineWin
Public Class CRMTipoviVrste

    ''' <summary>
    ''' Stays True until Load finishes, so GVTipovi_FocusedRowChanged does not reload kinds while
    ''' the type grid is still being bound; Load then calls PopulateGridVrste itself.
    ''' </summary>
    Private myLoading As Boolean = True
    ''' <summary>
    ''' -1 means the edit panel holds a new kind; any other value is the VR_ID being edited.
    ''' LockBasicWindow also reads it to choose where focus goes.
    ''' </summary>
    Private myID As Integer = (-1)

    Private Sub CRMTipoviVrste_Load(sender As Object, e As EventArgs) Handles Me.Load
        myLoading = True

        Resursi()

        ' Types must be bound first, because PopulateGridVrste reads the focused TIP from
        ' GVTipovi.
        PopulateGridTipovi()
        PopulateGridVrste()

        myLoading = False
    End Sub

    Private Sub Resursi()
        Text = LR(2816, -1) 'vrste klijenata

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colTIPNAZIV.Caption = LR(2637, -1) 'tip klijenta
        colVR_NAZIV.Caption = LR(350, -1) 'vrsta klijenta
        xTP1.Text = LR(350, -1) 'vrsta klijenta
        lblNaziv.Text = LR(336, -1) 'naziv
        lblNaziv2.Text = LR(336, -1) & " 2" 'naziv 2
    End Sub

    Private Sub PopulateGridTipovi()
        Dim dt As New DataTable

        dt.Columns.Add("TIP", GetType(Integer))
        dt.Columns.Add("TIPNAZIV", GetType(String))

        Dim row As DataRow
        ' Client types are the fixed values 0 to 6, so the grid always has seven rows, and the TIP
        ' column is what colTIP reads back.
        For i = 0 To 6
            row = dt.NewRow
            row("TIP") = i
            row("TIPNAZIV") = classCRM.CRM_TipNaziv(i)

            dt.Rows.Add(row)
        Next

        GCTipovi.DataSource = dt
        dt.Dispose()
    End Sub

    Private Sub PopulateGridVrste()
        Dim dt As New DataTable

        ' The focused type's TIP selects the kinds, so focusing the row with TIP 3 loads the kinds
        ' of type 3.
        dt = classCRM.CRM_GetVrstaDS(CInt(GVTipovi.GetFocusedRowCellValue(colTIP)))

        GCVrste.DataSource = dt
        dt.Dispose()
    End Sub

    Private Sub btnNovi_Click(sender As System.Object, e As System.EventArgs) Handles btnNovi.Click
        If btnNovi.Enabled Then
            LockBasicWindow(True)

            ClearFields()

            txtNaziv.Select()
            txtNaziv.Focus()

            ' Resetting to -1 makes Snimi insert rather than update.
            myID = (-1)
        End If
    End Sub

    Private Sub btnIzmjeni_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
        ' xTC is visible only in edit mode, so this one button prints the list or saves the edit.
        If xTC.Visible Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        ' In edit mode this cancels by returning to the list without saving; otherwise it closes
        ' the form.
        If xTC.Visible Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    Private Sub ClearFields()
        txtNaziv.Text = ""
        txtNaziv2.Text = ""
    End Sub

    ''' <summary>
    ''' True enters edit mode, placing xTC at the top-left and relabelling print as save and exit as
    ''' cancel; False restores the list buttons and texts.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)
        If ulaz Then
            GCTipovi.Visible = False
            GCVrste.Visible = False
            xTC.Location = New Point(12, 12)
            xTC.Visible = True

            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False

            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)

            btnIzlaz.Text = LR(15, 0)
        Else
            GCTipovi.Visible = True
            GCVrste.Visible = True
            xTC.Visible = False

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True

            btnPrintaj.Text = LR(160, 0)

            btnIzlaz.Text = LR(56, 1)
        End If

        ' After a new-entry cycle focus goes to the New button, otherwise back to the kinds grid.
        If (myID = (-1)) Then
            btnNovi.Focus()
        Else
            GCVrste.Focus()
        End If
    End Sub

    Private Sub GVTipovi_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVTipovi.FocusedRowChanged
        If Not myLoading Then PopulateGridVrste()
    End Sub

    Private Sub GVVrste_KeyDown(sender As Object, e As KeyEventArgs) Handles GVVrste.KeyDown
        ' Enter edits and Delete removes the focused kind; all other keys are ignored.
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()

            Case Keys.Delete
                Brisi()

            Case Else : Exit Sub
        End Select
    End Sub

    Private Sub GVVrste_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVVrste.RowClick
        ' Only a left double click on a data row opens the editor; negative row handles are
        ' excluded.
        If (e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2) AndAlso e.RowHandle >= 0 Then
            Izmjeni()
        End If
    End Sub

    Private Sub Brisi()

        Dim focused As Integer = 0
        Dim id As Integer = 0

        ' Nothing happens when no real row is focused, including the auto-filter row.
        If Not btnBrisi.Enabled OrElse (GVVrste.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVVrste.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle) Then Exit Sub

        focused = 0
        id = CInt(GVVrste.GetRowCellValue(GVVrste.FocusedRowHandle, colVR_ID))

        ' A VR_ID of 0 deletes nothing; otherwise the user must confirm before the row is removed
        ' from the database and then from the grid.
        If id <> 0 Then
            ShowYesNo(LR(2362, -1) & " " & id & " - " & GVVrste.GetRowCellValue(GVVrste.FocusedRowHandle, colVR_NAZIV), "", LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            focused = GVVrste.FocusedRowHandle

            classCRM.CRM_Vrste_Brisi(id)
            GVVrste.DeleteRow(focused)
        End If

        ' Focus moves to the preceding row, so deleting row 3 focuses row 2; deleting row 0 leaves
        ' focus to the grid.
        If focused > 0 And GVVrste.RowCount > 0 Then
            GVVrste.SelectRow(focused - 1)
            GVVrste.FocusedRowHandle = focused - 1
        End If
    End Sub

    Private Sub Izmjeni()
        If Not btnIzmjeni.Enabled Then Exit Sub

        Dim id As Integer = GVVrste.GetFocusedRowCellValue(colVR_ID)

        ' Only positive ids open the editor, and myID takes that id so Snimi updates that kind.
        If id > 0 Then
            LockBasicWindow(True)
            ClearFields()

            myID = id

            txtNaziv.Text = GVVrste.GetFocusedRowCellValue(colVR_NAZIV)
            ' The second name may be null in the grid, so it goes through NullToPrazno before
            ' reaching the text box.
            txtNaziv2.Text = NullToPrazno(GVVrste.GetFocusedRowCellValue(colVR_NAZIV2))

            txtNaziv.Select()
            txtNaziv.Focus()
        End If
    End Sub

    Private Sub Printaj()
        Dim MyFirmaNaslov As String = "Example Suite - " & GetFirma.FirmaIme
        Dim MyDokumentNaslov As String = Text
        Dim MyDokument As String = ""
        Dim MyPravaNaslov As String = My.Application.Info.Copyright
        Dim MyPagingNaslov As String = "[Page # of Pages #]"
        Dim mypripremio As String = ""

        mypripremio = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The preparer is the first name plus the surname's initial, e.g. "Ana K. ", with the
        ' current time appended only when GetFirma.DatumNaDokumentima is set.
        If GetFirma.DatumNaDokumentima Then mypripremio = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now Else mypripremio = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        Dim pageHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        'CLEAR PRETHODNO
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()
        'podesi header
        pageHF.Header.Content.AddRange(New String() {MyFirmaNaslov, MyDokumentNaslov, MyDokument})
        'footer
        pageHF.Footer.Content.AddRange(New String() {MyPravaNaslov, MyPagingNaslov, mypripremio})


        ' The document is rebuilt on every print so the new header and footer and the current grid
        ' data are used.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    Private Sub Snimi()

        Dim p As String = ""
        Dim o As Control = Nothing

        ' Naziv is the only required field; when it is empty a warning naming its label is shown
        ' and the field gets focus.
        If txtNaziv.Text = "" Then
            p = LR(176, -1) & vbCrLf
            p &= " - " & lblNaziv.Text & vbCrLf
            o = txtNaziv
        End If

        If p <> "" Then
            WarningMessage(p & vbCrLf & LR(352, -1))
            o.Focus()
            Exit Sub
        End If
        '_______________________________________________VEZANI INS/UPD_______________________________________________________
        '-------------------------------------------------------------------------------------------------------------------

        Dim r As Integer
        ' The kind is saved under whichever type is focused in GVTipovi.
        Dim q As Integer = GVTipovi.GetFocusedRowCellValue(colTIP)

        ' The returned r is used as the VR_ID of a newly inserted row.
        r = classCRM.CRM_Vrste_Snimi(myID, q, txtNaziv.Text, txtNaziv2.Text)

        '_____________________________________________VEZANI AFTER UPD/INS__________________________________________________
        '------------------------------------------------------------------------------------------------------------------
        If myID = (-1) Then
            'insert

            Dim row As DataRow = CType(GCVrste.DataSource, DataTable).NewRow

            ' On insert the new kind is appended to the grid's own DataTable with the returned id.
            row("VR_ID") = r
            row("VR_Naziv") = txtNaziv.Text
            row("VR_Naziv2") = txtNaziv2.Text

            CType(GCVrste.DataSource, DataTable).Rows.Add(row)

        Else 'update

            ' On update the focused grid row is overwritten with the edited names.
            GVVrste.SetFocusedRowCellValue(colVR_NAZIV, txtNaziv.Text)
            GVVrste.SetFocusedRowCellValue(colVR_NAZIV2, txtNaziv2.Text)

        End If

        Sviraj("STAVKA")

        LockBasicWindow(False)
    End Sub


End Class
