' Shows the objects returned by classRealObjekti in a grid, filtered to active rows at first, and
' lets the user add, edit, delete and print them. The form has two modes, and LockBasicWindow
' switches between them. In list mode the grid is visible. In edit mode a field panel replaces it.
' isLockedWindow records the mode and decides whether the print button prints or saves, and
' whether the exit button closes the form or cancels. Novi and Izmjeni fill the fields. Snimi
' validates them, writes a DataRow, sends it to classRealObjekti.Snimi, and updates the local
' table so the grid changes without reloading. Grid layout, window size and position can be saved
' per user and restored on the next load.
Imports LineWin
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Public Class RealObjektiForm

    ''' <summary>
    ''' True while the edit panel is shown; btnPrintaj and btnIzlaz read it to choose between
    ''' list-mode and edit-mode actions.
    ''' </summary>
    Dim isLockedWindow As Boolean
    ''' <summary>
    ''' Set by Novi and Izmjeni; Snimi reads it to decide between creating a new row and overwriting
    ''' the row at myRowIndex.
    ''' </summary>
    Dim isNew As Boolean
    ''' <summary>
    ''' Stays true for the whole Load handler so that filling cboOpcije does not run an option
    ''' action through its EditValueChanged handler.
    ''' </summary>
    Dim isLoading As Boolean

    ''' <summary>
    ''' Grid row handle of the record being edited or deleted. Snimi fetches the row through it and
    ''' reselects it afterwards; Novi sets it to 0.
    ''' </summary>
    Dim myRowIndex As Integer

    ''' <summary>
    ''' Layout file in the user's Documents folder. Its existence gates both restoring the layout
    ''' and resetting it.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RealObjektiForm_GV.xml"
    ''' <summary>
    ''' When this is left empty, Load restores the saved layout; any other value skips that step.
    ''' </summary>
    Friend myPosiljalac As String = ""
    Private dsMain As New DataSet()
    Private dvManager As DataViewManager
    Private dvMain As DataView

    ''' <summary>
    ''' The default view hides rows whose OB_AKTIVNO is zero; option 3 of cboOpcije clears this
    ''' filter.
    ''' </summary>
    Private myFilter As String = "OB_AKTIVNO <> 0"
    Dim MyTip As String = LR(2700, -1)
    ''' <summary>
    ''' MyTip2 is shown in edit mode and MyTip in list mode; both start with the same text.
    ''' </summary>
    Dim MyTip2 As String = MyTip

    Private Sub ObjektiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True

        ' dvMain is created here, and ButtonsEnabled and the layout restore both depend on it, so
        ' this call must run before them.
        PopulateGrid()      'uvijek mora biti prvi
        isLockedWindow = False
        Resursi()

        If myPosiljalac = "" Then
            LoadUserSettings()
        End If

        PopulateComboOpcije()
        PopulateCBOSkladista()

        ButtonsEnabled()
        isLoading = False
    End Sub

    Private Sub ObjektiForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not dvMain Is Nothing Then
            dvMain.Dispose()
        End If

        If Not dsMain Is Nothing Then
            dsMain.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Counts rows through the filtered view, not the table. When the filter hides every row, edit,
    ''' delete and print are all disabled.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If dvMain.Count = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If
    End Sub

    Private Sub Resursi()
        ' Captions come from LR lookups. The area column and its label use fixed text instead.
        Me.Text = LR(292, -1)   'Oglasni Objekti

        ' Makes Esc act like the exit button, so it cancels editing or closes the form depending
        ' on the mode.
        Me.CancelButton = btnIzlaz

        'Resursi 
        lblTIP.Text = MyTip
        xTP1.Text = LR(281, -1)   'Unos OO

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)

        btnIzlaz.Text = LR(56, 1)

        col_ID.Caption = LR(181, -1)
        col_NAZIV.Caption = LR(336, -1)
        col_NAZIV2.Caption = LR(60, -1)
        col_Aktivno.Caption = LR(1920, -1)
        col_KONTO.Caption = LR(1040, -1)

        col_Povrsina.Caption = "Total m2"
        col_BrojProstora.Caption = LR(2852, -1)
        col_Upotrebi.Caption = LR(2853, -1)

        ceAktivno.Text = LR(1920, -1)

        lblID.Text = LR(181, -1)
        lblNaziv.Text = LR(336, -1)
        lblNaziv2.Text = LR(60, -1)
        lblSkladiste.Text = LR(1040, -1)  'Konto
        lblStart.Text = LR(1277, -1)
        lblEnd.Text = LR(1278, -1)
        lblPovrsina.Text = "Total m2"
    End Sub

    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        ' In edit mode this button carries the save caption and saves the record instead of
        ' printing.
        If isLockedWindow = True Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' Cancelling edit mode returns to the grid without writing anything; the fields keep their
        ' values until the next ClearFields.
        If isLockedWindow = True Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Loads all rows and wraps the first table in a DataView. The current filter is applied, and
    ''' the grid is bound to the view. Rows later added to or removed from dsMain.Tables(0)
    ''' therefore show up in the grid directly.
    ''' </summary>
    Private Sub PopulateGrid()
        dsMain = classRealObjekti.PopulateGrid("")
        dvManager = New DataViewManager(dsMain)
        dvMain = dvManager.CreateDataView(dsMain.Tables(0))
        dvMain.RowFilter = myFilter
        GControl.DataSource = dvMain
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' The lookup stores SKL_ID as the value and shows SKL_NAZIV. Columns are appended on each
    ''' call, and Load calls this once.
    ''' </summary>
    Private Sub PopulateCBOSkladista()
        Dim mydt As New DataTable()
        mydt = classSklad.PopulateLookupSklad(0, -1)

        cboSkladiste.Properties.DataSource = mydt.DefaultView
        cboSkladiste.Properties.DisplayMember = "SKL_NAZIV"
        cboSkladiste.Properties.ValueMember = "SKL_ID"

        Dim NewColumn As LookUpColumnInfo
        NewColumn = New LookUpColumnInfo("SKL_ID", "", 60)
        cboSkladiste.Properties.Columns.Add(NewColumn)
        NewColumn = New LookUpColumnInfo("SKL_NAZIV", "", 160)
        cboSkladiste.Properties.Columns.Add(NewColumn)
    End Sub

    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        ' Both keys go through Izmjeni and Brisi, and those return early when their button is
        ' disabled.
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then    'lijevi dupli klik
            ' Negative row handles belong to non-data rows such as group rows, so double-clicking
            ' them does nothing.
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If
    End Sub

    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True

            lblTIP.Text = MyTip2
            xTC.Location = New Point(12, 95)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' The button becomes Save, so it is enabled even when the list is empty and
            ' ButtonsEnabled had disabled it.
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)   'Snimi
            btnIzlaz.Text = LR(15, 0)  'Odustani
            cboOpcije.Visible = False
        Else
            isLockedWindow = False
            lblTIP.Text = MyTip
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)   'Print
            btnIzlaz.Text = LR(56, 1)   'Izlaz
            cboOpcije.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Defaults for a new record: active, open from 07:00 to 23:59, area 0 with two decimals.
    ''' </summary>
    Private Sub ClearFields()
        txtID.Text = ""
        txtNaziv.Text = ""
        txtNaziv2.Text = ""
        cboSkladiste.EditValue = Nothing
        ceAktivno.Checked = True
        teStart.EditValue = "07:00:00"
        teEnd.EditValue = "23:59:00"
        cePovrsina.EditValue = FMDec(0, 2)
    End Sub

    Private Sub Novi()
        If btnNovi.Enabled = False Then Exit Sub
        LockBasicWindow(True)
        ClearFields()

        ' The ID can be typed only for new records; Izmjeni disables it because Snimi overwrites
        ' the existing row, which is found by its handle.
        txtID.Enabled = True

        txtID.Select()  'jer ne može selektovati ako nije Enabled
        txtID.Focus()

        isNew = True

        ' After saving a new record, Snimi reselects row handle 0.
        myRowIndex = 0
    End Sub

    ''' <summary>
    ''' Copies the focused row's cells into the fields. ClearFields runs first, so an optional
    ''' column that is null or empty keeps its default. For example, an empty start time leaves
    ''' 07:00:00.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then Exit Sub
        ClearFields()
        LockBasicWindow(True)

        Dim myID As String = GView.GetRowCellValue(GView.FocusedRowHandle, col_ID)
        txtID.Text = myID
        txtNaziv.Text = GView.GetRowCellValue(GView.FocusedRowHandle, col_NAZIV)
        txtNaziv2.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_NAZIV2))
        ceAktivno.Checked = GView.GetRowCellValue(GView.FocusedRowHandle, col_Aktivno)
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_KONTO)) <> "" Then
            cboSkladiste.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_KONTO)
        End If
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_Start)) <> "" Then
            teStart.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_Start)
        End If
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_END)) <> "" Then
            teEnd.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_END)
        End If
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_Povrsina)) = "" Then
            cePovrsina.EditValue = FMDec(0, 2)
        Else
            cePovrsina.EditValue = FMDec(GView.GetRowCellValue(GView.FocusedRowHandle, col_Povrsina), 2)
        End If
        ' Remembered so that Snimi writes back into this same DataRow even if focus has moved.
        myRowIndex = GView.FocusedRowHandle
        txtID.Enabled = False
        txtNaziv.Select()
        txtNaziv.Focus()

        isNew = False
    End Sub

    Private Sub Printaj()
        Dim naslov1, naslov2, naslov3, naslov4, naslov5 As String
        naslov1 = "Contoso EDI - " & GetFirma.FirmaIme
        naslov2 = Me.Text
        naslov3 = ""
        naslov4 = My.Application.Info.Copyright
        naslov5 = "[Page # of Pages #]"

        ' The footer shows the first name and the surname initial.
        Dim myKorisnik As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The print time is added to the user text only when the company setting
        ' DatumNaDokumentima is on.
        If GetFirma.DatumNaDokumentima = True Then
            myKorisnik = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myKorisnik = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim objLink As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        ' Clearing first stops header and footer entries from piling up when the user prints more
        ' than once.
        objLink.Header.Content.Clear()
        objLink.Footer.Content.Clear()
        objLink.Header.Content.AddRange(New String() {naslov1, naslov2, naslov3})
        objLink.Footer.Content.AddRange(New String() {naslov4, naslov5, myKorisnik})

        Me.PrintableComponentLink1.CreateDocument()
        Me.PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)    'session Orijentacija na formi
    End Sub

    ''' <summary>
    ''' The ID and row handle are captured before the confirmation dialog. The record is deleted on
    ''' the server only when the answer is anything but NO and the ID is not empty.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled = False Then Exit Sub

        Dim myID As String
        Dim ObjektiToDelete As Boolean = False

        myID = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_ID).ToString)
        myRowIndex = GView.FocusedRowHandle

        ShowYesNo(LR(1469, -1), "", LR(21, -1), False)

        If gYesNo <> ENUM_YES_NO.NO Then
            If myID <> "" Then
                ObjektiToDelete = classRealObjekti.Brisi(myID)
            End If

            If myID <> "" Then
                ' Confirm that the row was deleted
                If ObjektiToDelete = True Then
                    ' Removing the DataRow from the bound table updates the grid in place instead
                    ' of reloading everything.
                    dsMain.Tables(0).Rows.Remove(GView.GetDataRow(myRowIndex)) 'Odmah pobrisat i iz dsMAin da ne mora ponovno bit retrieveAll
                    ButtonsEnabled()

                    ' Moves selection to the row above. For example, deleting handle 3 selects
                    ' handle 2. Deleting handle 0 leaves the selection to the grid.
                    If myRowIndex > 0 And dvMain.Count > 0 Then
                        GView.SelectRow(myRowIndex - 1)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The IDs 0 to 3 built here are matched as strings in cboOpcije_EditValueChanged, so the two
    ''' lists must stay in step.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim mydt As New DataTable("Opcije")

        mydt.Columns.Add("ID", Type.GetType("System.Int16"))
        mydt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim mydr As DataRow

        mydr = mydt.NewRow
        mydr("ID") = 0
        mydr("Naziv") = LR(61, -1)  'Snimi ovaj izgled
        mydt.Rows.Add(mydr)

        mydr = mydt.NewRow
        mydr("ID") = 1
        mydr("Naziv") = LR(62, -1)  'Vrati standardni izgled
        mydt.Rows.Add(mydr)

        mydr = mydt.NewRow
        mydr("ID") = 2
        mydr("Naziv") = LR(138, -1) 'Izbor kolona
        mydt.Rows.Add(mydr)

        mydr = mydt.NewRow
        mydr("ID") = 3
        mydr("Naziv") = LR(161, -1)
        mydt.Rows.Add(mydr)

        cboOpcije.Properties.DataSource = mydt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim NewColumn As LookUpColumnInfo
        NewColumn = New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(NewColumn)
    End Sub

    ''' <summary>
    ''' Each choice runs once and then resets the combo to Nothing, so the same option can be picked
    ''' again. The reset fires this handler again, but a Nothing value makes it do nothing.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading = True Then Exit Sub

        With cboOpcije
            Dim myID As Object = .EditValue
            If Not myID Is Nothing Then
                Select Case myID.ToString()
                    Case "0"    'Snimi ovaj izgled
                        SaveUserSettings()
                    Case "1"    'Vrati standardni izgled
                        DeleteUserSettings()
                    Case "2"    'Izbor kolona
                        ' Opens the column chooser beside the right edge of the grid.
                        GView.ColumnsCustomization(New Point(GControl.Width, GControl.Top + Me.Top))
                    Case "3"    'prikazi sve
                        ' Shows inactive rows too. The empty filter remains in effect until the
                        ' form is reopened.
                        myFilter = ""
                        dvMain.RowFilter = myFilter

                        ButtonsEnabled()
                End Select

                .EditValue = Nothing
            End If
        End With

    End Sub

    ''' <summary>
    ''' Runs only when the layout file exists. ForceInitialize makes the grid create its columns
    ''' before the layout is applied. Window settings are read under keys of the form
    ''' user|form|name. Any failure, such as a missing key, is swallowed, leaving the designer size
    ''' and position.
    ''' </summary>
    Private Sub LoadUserSettings()           ' loads the grid layout
        If File.Exists(putDoXML) Then
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the grid layout file and three settings rows. StartUp is stored as 0, which
    ''' LoadUserSettings assigns to StartPosition; that value is FormStartPosition.Manual, so the
    ''' restored Location takes effect.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        'Snimiti u Tabelu UserSettings
        Dim settings_Size As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settings_Size.SettingName = "Size"
        settings_Size.Value1 = CStr(Me.ClientSize.Width)
        settings_Size.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(settings_Size, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        'Snimiti u Tabelu UserSettings
        Dim settings_Location As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settings_Location.SettingName = "Location"
        settings_Location.Value1 = CStr(Me.Location.X)
        settings_Location.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(settings_Location, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        'Snimiti u Tabelu UserSettings
        Dim settings_StartUp As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settings_StartUp.SettingName = "StartUp"
        settings_StartUp.Value1 = CStr(0)
        settings_StartUp.Value2 = CStr(0)
        GetUser.UserSettings.Save(settings_StartUp, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
    End Sub

    ''' <summary>
    ''' Deletes the layout file and closes the form, so the designer layout is used on the next
    ''' opening. The size and position settings remain stored, but LoadUserSettings skips them while
    ''' the file is missing.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtNaziv2.GotFocus, txtNaziv.GotFocus, txtID.GotFocus, cboSkladiste.GotFocus, teStart.GotFocus, teEnd.GotFocus
        ' Selects the whole content on focus, so typing replaces the value; the call is late-bound
        ' on sender.
        sender.SelectAll()
    End Sub

    Private Sub ceAktivno_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ceAktivno.KeyPress
        ' Enter on the checkbox moves focus to the next control instead of toggling it.
        If CShort(Asc(e.KeyChar)) = 13 Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Validates the ID, name and storage fields in that order and lists every missing one in a
    ''' single warning. Focus goes to the first missing field. For example, an empty ID and storage
    ''' give two lines and focus on txtID. Returns False without saving, and True after a save.
    ''' </summary>
    Private Function Snimi(Optional BezIzlaza As Boolean = False) As Boolean
        Dim poruka As String = ""
        Dim controlFocus As Control = Nothing

        If txtID.Text = "" Then
            poruka = LR(176, -1) & vbNewLine
            poruka = poruka & " - " & lblID.Text & vbNewLine
            controlFocus = txtID
        End If
        If txtNaziv.Text = "" Then
            If poruka = "" Then
                poruka = LR(176, -1) & vbNewLine
                controlFocus = txtNaziv
            End If

            poruka = poruka & " - " & lblNaziv.Text & vbNewLine
        End If
        If cboSkladiste.Text = "" Then
            If poruka = "" Then
                poruka = LR(176, -1) & vbNewLine
                controlFocus = cboSkladiste
            End If
            poruka = poruka & " - " & lblSkladiste.Text & vbNewLine
        End If

        If poruka <> "" Then
            WarningMessage(poruka & vbNewLine & LR(352, -1))
            controlFocus.Focus()
            Return False
        End If

        Dim dr As DataRow

        ' A new row takes the table's schema but joins the table only after the server call. An
        ' edit writes straight into the bound row, so the grid shows the change.
        If isNew Then
            dr = dsMain.Tables(0).NewRow
        Else
            dr = GView.GetDataRow(myRowIndex)  'izmjena prolazi 2 puta
        End If

        dr("OB_ID") = txtID.Text
        dr("OB_NAZIV") = txtNaziv.Text
        dr("OB_NAZIV2") = txtNaziv2.Text
        dr("OB_AKTIVNO") = ceAktivno.Checked
        dr("OB_SKLADISTE") = cboSkladiste.EditValue
        dr("OB_STARTTIME") = teStart.Text
        dr("OB_ENDTIME") = teEnd.Text
        dr("OB_POVRSINA") = cePovrsina.EditValue

        ' The row is converted with Drow_DS and sent, with isNew telling classRealObjekti.Snimi to
        ' insert or update.
        classRealObjekti.Snimi(isNew, Drow_DS(dr, True))

        If isNew Then
            dsMain.Tables(0).Rows.Add(dr)
        End If

        ' Refreshes the grid so the edited or added row is shown, then reselects the remembered
        ' handle.
        GControl.RefreshDataSource()
        GView.SelectRow(myRowIndex)

        Sviraj("STAVKA")

        ' With BezIzlaza set, the edit panel stays open after saving; otherwise the form returns
        ' to list mode and the button states are recomputed.
        If BezIzlaza = False Then
            LockBasicWindow(False)
            ButtonsEnabled()
        End If

        Return True
    End Function
End Class
