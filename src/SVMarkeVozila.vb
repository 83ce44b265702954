' Edits a three-level hierarchy held in one DataSet: tbsMarkaVozila rows, tbsTipoviVozila rows
' linked to them by TV_MARKAID, and tbsModeliVozila rows linked by MO_TIPID, each shown in its own
' grid. The second grid is filtered by the focused row of the first, and the third by the focused
' row of the second, so the grids are filled top-down. The isLoading flag stops focus events from
' refilling grids in the middle of an update. Adding and editing share one name panel: MyGdjaSam
' records the level and myID the row, and Snimi sends the name to classServisiVozila, mirrors the
' result into DS and refocuses the saved row. Deleting goes straight to the service and reloads
' everything.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Public Class SVMarkeVozila
    ''' <summary>
    ''' Master copy of the three tables. The grids are bound to copies of it, so it changes only in
    ''' Snimi or when InitDS replaces it.
    ''' </summary>
    Private DS As DataSet
    ''' <summary>
    ''' Re-entrancy guard: while it is True, the focused-row handlers do nothing. It starts True so
    ''' that events raised while the form first binds its grids are ignored.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Row being edited in the panel. -1 means a new row, which Snimi adds to DS instead of finding
    ''' it with Rows.Find.
    ''' </summary>
    Private myID As Integer = -1
    ''' <summary>
    ''' Level the panel edits: 0 for tbsMarkaVozila, 1 for tbsTipoviVozila, 2 for tbsModeliVozila.
    ''' Snimi branches on it, and it stays -1 until a panel is first opened.
    ''' </summary>
    Private MyGdjaSam As Short = -1

    Private Sub SVMarkeVozila_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True

        ' InitDS must run first because each PopulateGrid reads DS. The grids are then filled
        ' top-down, since the second and third filters read the focused row of the grid above.
        InitDS()
        Resursi()
        Me.PopulateGrid_Marke()
        Me.PopulateGrid_Tipovi()
        Me.PopulateGrid_Modeli()

        isLoading = False
    End Sub
    Private Sub SVMarkeVozila_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        HelpPoziv(2304)
        ' Cancelling keeps the form out of its default help mode after HelpPoziv has run.
        e.Cancel = True
    End Sub
    Private Sub Resursi()
        Me.Text = LR(2880, -1)

        colMV_NAZIV.Caption = LR(436, -1) & " " & LR(2879, -1)
        colTV_NAZIV.Caption = LR(2637, -1) & " " & LR(2879, -1)
        colMO_NAZIV.Caption = LR(2076, -1) & " " & LR(2879, -1)

        btnIzlaz.Text = LR(56, -1)

        btnNoviMarka.Text = LR(157, -1)
        btnIzmjeniMarka.Text = LR(158, -1)

        btnNoviTip.Text = LR(157, -1)
        btnIzmjeniTip.Text = LR(158, -1)

        btnNoviModel.Text = LR(157, -1)
        btnIzmjeniModel.Text = LR(158, -1)
    End Sub

    Private Sub InitDS()
        DS = classServisiVozila.Marke_PopulateGrid()

        ' Primary keys let Snimi locate an edited row with Rows.Find, which throws without them.
        ' They are set again each time because DS is replaced on every call.
        DS.Tables("tbsMarkaVozila").PrimaryKey = New DataColumn() {DS.Tables("tbsMarkaVozila").Columns("MV_ID")}
        DS.Tables("tbsTipoviVozila").PrimaryKey = New DataColumn() {DS.Tables("tbsTipoviVozila").Columns("TV_ID")}
        DS.Tables("tbsModeliVozila").PrimaryKey = New DataColumn() {DS.Tables("tbsModeliVozila").Columns("MO_ID")}
    End Sub

    Private Sub PopulateGrid_Marke()
        ' Binding a copy keeps grid edits out of DS; the grid is rebuilt from DS after each save.
        GCMarke.DataSource = DS.Tables("tbsMarkaVozila").Copy()
    End Sub
    Private Sub PopulateGrid_Tipovi()
        Dim mMarkaID As Integer = 0

        ' Any failure reading the focused make is swallowed and the ID stays 0, so the filter
        ' becomes TV_MARKAID=0.
        Try
            mMarkaID = GVMarke.GetRowCellValue(GVMarke.FocusedRowHandle, colMV_ID)
        Catch
        End Try

        Dim dv As New DataView(DS.Tables("tbsTipoviVozila").Copy())
        ' Example: a focused MV_ID of 7 gives the filter TV_MARKAID=7. ToTable copies only those
        ' rows into a new table, so the view can be disposed at once.
        dv.RowFilter = "TV_MARKAID=" & mMarkaID
        GCTipovi.DataSource = dv.ToTable
        dv.Dispose()

    End Sub
    Private Sub PopulateGrid_Modeli()
        Dim mTipID As Integer = 0

        ' Same fallback as for types: with no readable focused type, mTipID stays 0 and the filter
        ' becomes MO_TIPID=0.
        Try
            mTipID = GVTipovi.GetRowCellValue(GVTipovi.FocusedRowHandle, colTV_ID)
        Catch
        End Try

        Dim dv As New DataView(DS.Tables("tbsModeliVozila").Copy())
        dv.RowFilter = "MO_TIPID=" & mTipID
        GCModeli.DataSource = dv.ToTable
        dv.Dispose()
    End Sub

    Private Sub GVMarke_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVMarke.FocusedRowChanged
        If isLoading Then Exit Sub
        ' Raising the flag keeps a focus change in the types grid during its refill from running
        ' GVTipovi_FocusedRowChanged. The models grid is refilled explicitly afterward.
        isLoading = True

        Me.PopulateGrid_Tipovi()
        Me.PopulateGrid_Modeli()

        isLoading = False
    End Sub
    Private Sub GVTipovi_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVTipovi.FocusedRowChanged
        If isLoading Then Exit Sub
        Me.PopulateGrid_Modeli()
    End Sub

    Private Sub GVMarke_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GVMarke.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ModifyMarka()
            Case Keys.Delete
                BrisiMarka()
        End Select
    End Sub
    Private Sub GVMarke_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVMarke.RowClick
        ' Two or more left clicks on a data row open it for editing. Negative row handles are not
        ' data rows and are ignored.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then
            ModifyMarka()
        End If
    End Sub

    Private Sub GVTipovi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GVTipovi.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ModifyTip()
            Case Keys.Delete
                BrisiTip()
        End Select
    End Sub
    Private Sub GGVTipovi_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVTipovi.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then
            ModifyTip()
        End If
    End Sub
    Private Sub GVModeli_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GVModeli.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ModifyModel()
            Case Keys.Delete
                BrisiModel()
        End Select
    End Sub
    Private Sub GVModeli_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVModeli.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then
            ModifyModel()
        End If
    End Sub

    Private Sub btnNoviMarka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoviMarka.Click
        NewMarka()
    End Sub
    Private Sub btnIzmjeniMarka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniMarka.Click
        ModifyMarka()
    End Sub
    Private Sub btnNoviTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoviTip.Click
        NewTip()
    End Sub
    Private Sub btnIzmjeniTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniTip.Click
        ModifyTip()
    End Sub
    Private Sub btnNoviModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoviModel.Click
        ' While the panel is open, this button acts as its save button, so the same click either
        ' starts a new model or saves whichever level the panel is editing.
        If PNL.Visible = False Then
            NewModel()
        Else
            Snimi()
        End If
    End Sub
    Private Sub btnIzmjeniModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniModel.Click
        ' While the panel is open, this button closes it without saving. Escape also reaches it,
        ' because LockPanel makes it the form's CancelButton.
        If PNL.Visible = False Then
            ModifyModel()
        Else
            LockPanel(False)
        End If
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ulaz True opens the shared name panel over the grids and turns btnNoviModel and
    ''' btnIzmjeniModel into its save and cancel buttons. False restores their captions and the exit
    ''' button.
    ''' </summary>
    Private Sub LockPanel(ByVal Ulaz As Boolean)
        If Ulaz = True Then
            ' Escape now closes the panel through btnIzmjeniModel instead of closing the form
            ' through btnIzlaz.
            Me.CancelButton = btnIzmjeniModel
            btnIzlaz.Visible = False

            btnNoviModel.Text = LR(162, -1)
            btnIzmjeniModel.Text = LR(15, -1)

            PNL.Location = New Point(12, 12)
            PNL.Visible = True
            PNL.BringToFront()
        Else
            Me.CancelButton = btnIzlaz
            btnIzlaz.Visible = True

            btnNoviModel.Text = LR(157, -1)
            btnIzmjeniModel.Text = LR(158, -1)

            PNL.Visible = False
        End If
    End Sub
    Private Sub NewMarka()
        ' Level 0 together with myID=-1 tells Snimi to insert a new row into tbsMarkaVozila.
        MyGdjaSam = 0

        LockPanel(True)

        txtNaziv.Text = ""

        lblNaziv.Text = LR(436, -1) & " " & LR(2879, -1) & ":"

        myID = -1

        txtNaziv.Focus()
        txtNaziv.SelectAll()
    End Sub
    ''' <summary>
    ''' Same as NewMarka for level 1. Snimi attaches the new row to whichever make is focused at
    ''' save time.
    ''' </summary>
    Private Sub NewTip()
        MyGdjaSam = 1

        LockPanel(True)
        txtNaziv.Text = ""
        lblNaziv.Text = LR(2637, -1) & " " & LR(2879, -1) & ":"

        myID = -1

        txtNaziv.Focus()
        txtNaziv.SelectAll()
    End Sub
    Private Sub NewModel()
        MyGdjaSam = 2

        LockPanel(True)
        txtNaziv.Text = ""
        lblNaziv.Text = LR(2076, -1) & " " & LR(2879, -1) & ":"

        myID = -1

        txtNaziv.Focus()
        txtNaziv.SelectAll()
    End Sub

    Private Sub ModifyMarka()
        ' The level is set even when the grid is empty, but the panel opens only when there is a
        ' focused row to edit.
        MyGdjaSam = 0

        If GVMarke.RowCount <= 0 Then Exit Sub

        LockPanel(True)

        txtNaziv.Text = ""

        lblNaziv.Text = LR(436, -1) & " " & LR(2879, -1) & ":"
        txtNaziv.Text = GVMarke.GetFocusedRowCellValue(colMV_NAZIV)

        ' Keeping the existing ID in myID makes Snimi update this row instead of adding one.
        myID = CInt(GVMarke.GetFocusedRowCellValue(colMV_ID))

        txtNaziv.Focus()
        txtNaziv.SelectAll()
    End Sub
    Private Sub ModifyTip()
        MyGdjaSam = 1

        If GVTipovi.RowCount <= 0 Then Exit Sub

        LockPanel(True)

        txtNaziv.Text = ""

        lblNaziv.Text = LR(2637, -1) & " " & LR(2879, -1) & ":"
        txtNaziv.Text = GVTipovi.GetFocusedRowCellValue(colTV_NAZIV)

        myID = CInt(GVTipovi.GetFocusedRowCellValue(colTV_ID))

        txtNaziv.Focus()
        txtNaziv.SelectAll()
    End Sub
    Private Sub ModifyModel()
        MyGdjaSam = 2

        If GVModeli.RowCount <= 0 Then Exit Sub

        LockPanel(True)

        txtNaziv.Text = ""

        lblNaziv.Text = LR(2076, -1) & " " & LR(2879, -1) & ":"
        txtNaziv.Text = GVModeli.GetFocusedRowCellValue(colMO_NAZIV)

        myID = CInt(GVModeli.GetFocusedRowCellValue(colMO_ID))

        txtNaziv.Focus()
        txtNaziv.SelectAll()
    End Sub

    Private Sub BrisiMarka()
        ' A missing value compares equal to an empty string in Visual Basic, so with no focused
        ' row the method skips straight to the reload.
        Dim sID As String = GVMarke.GetRowCellValue(GVMarke.FocusedRowHandle, colMV_ID)
        If sID = "" Then GoTo IzlaziIzSuba
        ShowYesNo(LR(2362, -1) & " " & sID & " - " & GVMarke.GetRowCellValue(GVMarke.FocusedRowHandle, colMV_NAZIV), "", LR(21, -1), False)
        ' Only an explicit no answer, read from gYesNo after ShowYesNo returns, stops the delete.
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim nRed As Integer = GVMarke.FocusedRowHandle

        ' The delete goes only to the service and DS is not edited, so the reload below is what
        ' removes the row from the grids.
        classServisiVozila.Marka_Brisi(CInt(sID))

IzlaziIzSuba:
        ' All three tables are reloaded from the service, and the grids are refilled top-down as
        ' at load, with focus events suppressed.
        isLoading = True

        InitDS()

        Me.PopulateGrid_Marke()
        Me.PopulateGrid_Tipovi()
        Me.PopulateGrid_Modeli()

        isLoading = False
    End Sub

    Private Sub BrisiTip()
        ' Same flow as BrisiMarka for the focused type; the full reload also refreshes the models
        ' grid.
        Dim sID As String = GVTipovi.GetRowCellValue(GVTipovi.FocusedRowHandle, colTV_ID)
        If sID = "" Then GoTo IzlaziIzSuba
        ShowYesNo(LR(2362, -1) & " " & sID & " - " & GVTipovi.GetRowCellValue(GVTipovi.FocusedRowHandle, colTV_NAZIV), "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim nRed As Integer = GVTipovi.FocusedRowHandle

        classServisiVozila.Tip_Brisi(CInt(sID))

IzlaziIzSuba:
        isLoading = True

        InitDS()

        Me.PopulateGrid_Marke()
        Me.PopulateGrid_Tipovi()
        Me.PopulateGrid_Modeli()

        isLoading = False
    End Sub

    Private Sub BrisiModel()
        Dim sID As String = GVModeli.GetRowCellValue(GVModeli.FocusedRowHandle, colMO_ID)
        If sID = "" Then GoTo IzlaziIzSuba
        ShowYesNo(LR(2362, -1) & " " & sID & " - " & GVModeli.GetRowCellValue(GVModeli.FocusedRowHandle, colMO_NAZIV), "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim nRed As Integer = GVModeli.FocusedRowHandle

        classServisiVozila.Model_Brisi(CInt(sID))

IzlaziIzSuba:
        isLoading = True

        InitDS()

        Me.PopulateGrid_Marke()
        Me.PopulateGrid_Tipovi()
        Me.PopulateGrid_Modeli()

        isLoading = False
    End Sub

    Private Sub Snimi()
        Dim sPoruka As String = ""
        Dim cUIPExec As Control

        cUIPExec = Nothing

        ' The name is the panel's only field, so an empty name is the only validation failure. The
        ' message quotes the panel's label, and focus returns to the text box.
        If txtNaziv.Text = "" Then
            sPoruka &= LR(176, -1) & vbNewLine
            sPoruka &= " - " & lblNaziv.Text & vbNewLine
            cUIPExec = txtNaziv
        End If

        If sPoruka <> "" Then
            WarningMessage(sPoruka & vbNewLine & LR(352, -1))

            If Not cUIPExec Is Nothing Then
                cUIPExec.Focus()
            End If

            Exit Sub
        End If

        Dim nMarkaID As Integer = 0
        Dim nTipID As Integer = 0
        Dim nNoviID As Integer = 0
        Dim r As DataRow
        Dim n As Integer = -1

        If MyGdjaSam = 0 Then
            ' The service returns the ID the row is stored under. It is written into the local row
            ' so that LocateByValue can find the row after the grid is rebuilt.
            nNoviID = classServisiVozila.Marka_Snimi(myID, txtNaziv.Text)

            If myID = -1 Then
                r = DS.Tables("tbsMarkaVozila").NewRow
            Else
                ' Rows.Find relies on the primary key set in InitDS. The row is committed before
                ' and after the change so that it carries no pending edit state.
                r = DS.Tables("tbsMarkaVozila").Rows.Find(myID)
                r.AcceptChanges()
            End If

            r.Item("MV_ID") = nNoviID
            r.Item("MV_NAZIV") = txtNaziv.Text

            If myID = -1 Then
                DS.Tables("tbsMarkaVozila").Rows.Add(r)
            Else
                DS.Tables("tbsMarkaVozila").AcceptChanges()
            End If

            Me.PopulateGrid_Marke()

            ' A new or edited row is found by its ID, since name sorting decides where it lands.
            n = GVMarke.LocateByValue(0, colMV_ID, nNoviID)

            GVMarke.SelectRow(n)
            ' When the focus moves, GVMarke_FocusedRowChanged fires and refills the types and
            ' models grids for the saved make.
            GVMarke.FocusedRowHandle = n
        ElseIf MyGdjaSam = 1 Then
            ' snimaj tip
            If GVMarke.GetFocusedRowCellValue(colMV_ID) Is Nothing Then Exit Sub
            ' The type belongs to the make focused at save time, not when the panel opened. If no
            ' make is focused or its ID is negative, Snimi returns before saving and the panel
            ' stays open.
            nMarkaID = GVMarke.GetFocusedRowCellValue(colMV_ID)

            If nMarkaID < 0 Then Exit Sub
            nNoviID = classServisiVozila.Tip_Snimi(nMarkaID, myID, txtNaziv.Text)

            If myID = -1 Then
                r = DS.Tables("tbsTipoviVozila").NewRow
            Else
                r = DS.Tables("tbsTipoviVozila").Rows.Find(myID)
                r.AcceptChanges()
            End If

            r.Item("TV_ID") = nNoviID
            r.Item("TV_MARKAID") = nMarkaID
            r.Item("TV_NAZIV") = txtNaziv.Text

            If myID = -1 Then
                DS.Tables("tbsTipoviVozila").Rows.Add(r)
            Else
                DS.Tables("tbsTipoviVozila").AcceptChanges()
            End If

            Me.PopulateGrid_Tipovi()

            n = GVTipovi.LocateByValue(0, colTV_ID, nNoviID)

            GVTipovi.SelectRow(n)
            ' When the focus moves to the saved type, GVTipovi_FocusedRowChanged refills the
            ' models grid for it, because isLoading is False here.
            GVTipovi.FocusedRowHandle = n
        ElseIf MyGdjaSam = 2 Then
            ' snimaj model
            If GVTipovi.GetFocusedRowCellValue(colTV_ID) Is Nothing Then Exit Sub
            ' The model belongs to the type focused at save time. With no focused type or a
            ' negative ID, Snimi returns early and the panel stays open.
            nTipID = GVTipovi.GetFocusedRowCellValue(colTV_ID)

            If nTipID < 0 Then Exit Sub

            nNoviID = classServisiVozila.Model_Snimi(nTipID, myID, txtNaziv.Text)

            If myID = -1 Then
                r = DS.Tables("tbsModeliVozila").NewRow
            Else
                r = DS.Tables("tbsModeliVozila").Rows.Find(myID)
                r.AcceptChanges()
            End If

            r.Item("MO_ID") = nNoviID
            r.Item("MO_TIPID") = nTipID
            r.Item("MO_NAZIV") = txtNaziv.Text

            If myID = -1 Then
                DS.Tables("tbsModeliVozila").Rows.Add(r)
            Else
                DS.Tables("tbsModeliVozila").AcceptChanges()
            End If

            Me.PopulateGrid_Modeli()

            n = GVModeli.LocateByValue(0, colMO_ID, nNoviID)

            GVModeli.SelectRow(n)
            GVModeli.FocusedRowHandle = n
        End If

        ' Reached after a completed save, or when MyGdjaSam matches no branch. The early exits in
        ' the type and model branches skip both the sound and the panel closing.
        Sviraj("SNIMI")
        LockPanel(False)
    End Sub

End Class
