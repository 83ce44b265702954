' Shows event records from classEvents in a DevExpress grid and lets the user add, edit, delete
' and print them in the same form. Through LockBasicWindow the form switches between a browse mode
' (grid visible) and an edit mode (xTC panel visible), and isLockedWindow decides what the print
' and exit buttons do in each mode. Novi or Izmjeni fill the edit fields, and Snimi checks them
' and saves through classEvents. Snimi then writes the returned ID and field values into dsMain,
' so the grid updates without a reload. When myPosiljalac is not empty, Enter or a double click
' passes the focused ID to the stored callback instead of opening the editor. The grid layout is
' kept in an XML file, and the form's size and position are kept in the user settings.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks

Public Class EventsForm
    ''' <summary>
    ''' True while the edit panel is shown; it turns btnPrintaj into a save button and btnIzlaz into
    ''' a cancel-edit button.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Set by Novi (True) or Izmjeni (False); Snimi passes it to classEvents and uses it to choose
    ''' between adding a new DataRow and updating the row at myRowIndex.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' True during Load, so cboOpcije_EditValueChanged ignores changes while the combo is being
    ''' filled.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle of the record being edited or deleted; Snimi reads the DataRow at this
    ''' handle and reselects it afterwards.
    ''' </summary>
    Private myRowIndex As Int32
    ''' <summary>
    ''' Path of the grid layout file in the user's Documents folder, shared by LoadUserSettings,
    ''' SaveUserSettings and DeleteUserSettings.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_EventsForm_GV.xml"
    ''' <summary>
    ''' Zero after ClearFields, -1 for a new record, or the focused row's ID when editing; it is
    ''' passed to classEvents.Snimi.
    ''' </summary>
    Private myID As Integer
    ''' <summary>
    ''' Empty when the form is used on its own; when not empty, Enter and double click call Prenesi,
    ''' and Load skips restoring the saved layout.
    ''' </summary>
    Friend myPosiljalac As String = ""
    Friend myPosiljalac2 As String = ""

    Private dsMain As New DataSet
    Private dvManager As DataViewManager
    ''' <summary>
    ''' View over the first table of dsMain; its RowFilter decides which rows the grid shows, and
    ''' its Count drives ButtonsEnabled.
    ''' </summary>
    Private dvMain As DataView
    ''' <summary>
    ''' The starting filter hides rows whose POG_Aktivno is 0; option 3 of cboOpcije clears it.
    ''' </summary>
    Private myFilter As String = "POG_Aktivno <> 0"

    ''' <summary>
    ''' lblTIP shows MyTip in browse mode and MyTip2 in edit mode.
    ''' </summary>
    Private MyTip As String = LR(558, -1)
    Private MyTip2 As String = LR(558, -1)

    ' Create delegate
    Private _SetEventsCallBack As SetEventsDelegat

    ' Create property
    Public WriteOnly Property SetEventsCallBack() As SetEventsDelegat
        Set(ByVal value As SetEventsDelegat)
            ' Prenesi invokes this delegate only when a caller has set it.
            _SetEventsCallBack = value
        End Set
    End Property


    ''' <summary>
    ''' PopulateGrid must run first, because ButtonsEnabled reads dvMain.Count and would fail if
    ''' dvMain were still Nothing.
    ''' </summary>
    Private Sub EventsForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        PopulateGrid()
        isLockedWindow = False
        Resursi()
        If myPosiljalac = "" Then
            LoadUserSettings()
            lblTIP.BackColor = Color.White
            PictureEdit1.BackColor = Color.White
        End If
        PopulateComboOpcije()
        ButtonsEnabled()
        isLoading = False
    End Sub

    ''' <summary>
    ''' Releases the view and dataset that were built in PopulateGrid.
    ''' </summary>
    Private Sub EventsForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If dvMain IsNot Nothing Then
            dvMain.Dispose()
        End If
        If dsMain IsNot Nothing Then
            dsMain.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Count is taken after the filter. With three rows that are all inactive and the default
    ''' filter, Count is 0 and all three buttons are disabled. Novi, Izmjeni and Brisi check
    ''' Enabled, so this also blocks the keyboard and double-click paths.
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

        ' The same LR arguments are used again in LockBasicWindow, so the button texts match after
        ' leaving edit mode.
        Text = LR(148, -1) & " - " & LR(1703, -1) 'Opća poglavlja
        lblTIP.Text = MyTip

        xTP1.Text = LR(281, -1) 'Opći podaci
        btnNovi.Text = LR(157, 0) 'Novi
        btnIzmjeni.Text = LR(158, 0) 'Promjeni
        btnPrintaj.Text = LR(160, 0) 'Printaj
        btnBrisi.Text = LR(159, 0) 'Briši
        btnIzlaz.Text = LR(56, 1) 'Odustani

        col_ID.Caption = LR(181, -1) 'ID
        col_NAZIV.Caption = LR(336, -1) 'Naziv
        col_ODDAT.Caption = LR(568, -1) 'Od datuma
        col_DODAT.Caption = LR(569, -1) 'Do datuma

        col_Aktivno.Caption = LR(1920, -1) 'Aktivno
        col_NAPOMENA.Caption = LR(290, -1) 'Napomena
        colBoja.Caption = LR(72, -1) 'Boja

        ceAktivno.Text = LR(1920, -1) 'Aktivno
        lblNaziv.Text = LR(336, -1) '"Naziv
        lblOdDat.Text = LR(568, -1) '"Od datuma
        lblDoDat.Text = LR(569, -1) '"Do datuma
        lblNapomena.Text = LR(290, -1) 'Napomena
        lblBoja.Text = LR(72, -1) 'Boja
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub
    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    ''' <summary>
    ''' In edit mode this button saves; in browse mode it prints.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' In edit mode this only leaves the editor without saving; otherwise it closes the form.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Called once from Load; later adds and deletes change dsMain directly instead of reloading.
    ''' Only Tables(0) of the returned DataSet is used.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim oJoins As New classEvents
        dsMain = oJoins.PopulateGrid("")
        dvManager = New DataViewManager(dsMain)

        dvMain = dvManager.CreateDataView(dsMain.Tables(0))
        ' The view starts with the current myFilter, which is the active-only filter on first
        ' load.
        dvMain.RowFilter = myFilter
        GControl.DataSource = dvMain
        oJoins.Dispose()
        ButtonsEnabled()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Dim KeyCode As Keys = e.KeyCode
        ' Enter opens the editor or hands over the row depending on myPosiljalac; Delete removes
        ' the focused row.
        Select Case KeyCode
            Case Keys.Enter
                If myPosiljalac = "" Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        With e
            If (e.Button = MouseButtons.Left) And (.Clicks >= 2) Then
                ' Negative handles (group and other non-data rows) fall into the empty branch and
                ' are ignored.
                If e.RowHandle < 0 Then
                Else
                    If myPosiljalac = "" Then
                        Izmjeni()
                    Else
                        Prenesi()
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' True hides the grid and the Novi, Izmjeni and Brisi buttons and shows xTC at a fixed
    ''' position. False restores browse mode but leaves btnPrintaj.Enabled as it is; Snimi calls
    ''' ButtonsEnabled afterwards.
    ''' </summary>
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
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0) 'OK
            btnIzlaz.Text = LR(15, 0) 'Odustani
            cboOpcije.Visible = False
        Else
            isLockedWindow = False
            lblTIP.Text = MyTip
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0) 'Printaj
            btnIzlaz.Text = LR(56, 1) ' Odustani
            cboOpcije.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the editor: both dates become today in short date form, the record is active, and the
    ''' colour is 0.
    ''' </summary>
    Private Sub ClearFields()
        myID = 0
        txtNaziv.Text = ""
        txtOdDat.Text = FormatDateTime(Now, DateFormat.ShortDate)
        txtDoDat.Text = FormatDateTime(Now, DateFormat.ShortDate)
        txtNapomena.Text = ""
        ceAktivno.Checked = True
        ceBoja.EditValue = 0
    End Sub
    ''' <summary>
    ''' ClearFields sets myID to 0, so myID = -1 must come after it to mark a new record.
    ''' </summary>
    Private Sub Novi()
        If btnNovi.Enabled Then
            LockBasicWindow(True)
            ClearFields()
            txtNaziv.Select()
            txtNaziv.Focus()
            myID = -1
            isNew = True
            myRowIndex = 0
        End If
    End Sub
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled Then
            ClearFields()
            LockBasicWindow(True)
            ' Izmjeni runs only after ButtonsEnabled has found at least one visible row, so a
            ' focused row is expected here.
            Dim pID As Object = GView.GetRowCellValue(GView.FocusedRowHandle, col_ID)
            myID = CInt(pID)

            Dim pBOJA As Integer = 0
            ' An empty or non-numeric colour becomes 0; for example "abc" gives 0 and "255" gives
            ' 255.
            If NullToPrazno(GView.GetFocusedRowCellValue(colBoja)) = "" Then
                pBOJA = 0
            ElseIf Not IsNumeric(GView.GetFocusedRowCellValue(colBoja)) Then
                pBOJA = 0
            Else
                pBOJA = CInt(GView.GetFocusedRowCellValue(colBoja))
            End If

            txtNaziv.Text = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, col_NAZIV))
            ceAktivno.Checked = CBool(GView.GetRowCellValue(GView.FocusedRowHandle, col_Aktivno))
            txtOdDat.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_ODDAT)
            txtDoDat.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_DODAT)
            txtNapomena.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_NAPOMENA))
            ceBoja.EditValue = pBOJA

            ' Kept so that Snimi updates this same DataRow.
            myRowIndex = GView.FocusedRowHandle
            txtNaziv.Select()
            txtNaziv.Focus()
            isNew = False
        End If
    End Sub
    Private Sub Prenesi()
        ' EVENTS
        If Not _SetEventsCallBack Is Nothing Then
            ' Get GView val
            Dim rowVal As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_ID))
            ' invoke GView to POG
            _SetEventsCallBack.Invoke(rowVal)
            ' Setting DialogResult closes a form that was shown modally and reports OK to the
            ' caller.
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub Printaj()
        Dim HeaderStr As String = "Line.System - " & GetFirma.FirmaIme
        Dim HeaderStr1 As String = LR(745, -1)
        Dim HeaderStr2 As String = ""
        Dim FooterStrLeft As String = My.Application.Info.Copyright
        Dim FooterStrCenter As String = "[Page # of Pages #]"
        ' The user's first name plus the first letter of the surname, for example "X Y. " for
        ' first name X and surname Yz.
        Dim FooterStrRight As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' When DatumNaDokumentima is set, the current date and time are appended to the right
        ' footer.
        If GetFirma.DatumNaDokumentima Then
            FooterStrRight = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            FooterStrRight = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        With TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
            .Header.Content.Clear()
            .Footer.Content.Clear()
            .Header.Content.AddRange(New String() {HeaderStr, HeaderStr1, HeaderStr2})
            .Footer.Content.AddRange(New String() {FooterStrLeft, FooterStrCenter, FooterStrRight})
        End With

        ' The document must be built before the preview so that it reflects the grid's current
        ' rows and layout.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    ''' <summary>
    ''' classEvents.Brisi returns a string; any non-empty result stops the method and leaves the
    ''' grid untouched, and only an empty result leads to removing the row.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled Then
            Dim ojoins As New classEvents
            Dim pID As Object = GView.GetRowCellValue(GView.FocusedRowHandle, col_ID)
            myRowIndex = 0
            If pID IsNot Nothing Then
                myRowIndex = GView.FocusedRowHandle
                Dim odg As String = ojoins.Brisi(CInt(pID))
                If odg <> "" Then
                    ojoins.Dispose()
                    Exit Sub
                End If
            Else
                ojoins.Dispose()
                Exit Sub
            End If

            ojoins.Dispose()
            ' The row is removed from the DataSet itself, so the grid reflects the deletion
            ' without a reload.
            dsMain.Tables(0).Rows.Remove(GView.GetDataRow(myRowIndex))
            ' Selects the row above the deleted one; when the first row (handle 0) is deleted, the
            ' selection is not moved.
            If myRowIndex > 0 And dvMain.Count > 0 Then
                GView.SelectRow(myRowIndex - 1)
            End If
            ButtonsEnabled()
        End If
    End Sub
    'Napuni combo - OPCIJE (cboFilter)
    Private Sub PopulateComboOpcije()
        ' Builds the four command options, IDs 0 to 3, that cboOpcije_EditValueChanged acts on.
        Dim dtFilter As New DataTable("Opcije")
        dtFilter.Columns.Add("ID", Type.GetType("System.Int16"))
        dtFilter.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dtRow As DataRow

        dtRow = dtFilter.NewRow()
        dtRow("ID") = 0
        dtRow("Naziv") = LR(61, -1)
        dtFilter.Rows.Add(dtRow)

        dtRow = dtFilter.NewRow()
        dtRow("ID") = 1
        dtRow("Naziv") = LR(62, -1)
        dtFilter.Rows.Add(dtRow)

        dtRow = dtFilter.NewRow()
        dtRow("ID") = 2
        dtRow("Naziv") = LR(138, -1)
        dtFilter.Rows.Add(dtRow)

        dtRow = dtFilter.NewRow()
        dtRow("ID") = 3
        dtRow("Naziv") = LR(161, -1)
        dtFilter.Rows.Add(dtRow)

        cboOpcije.Properties.DataSource = dtFilter
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        ' Set width in popup
        Dim colName As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        ' Shows only the Naziv column in the popup, 60 pixels wide.
        cboOpcije.Properties.Columns.Add(colName)

    End Sub
    ''' <summary>
    ''' The combo works as a command menu. Each choice runs one action, and EditValue is then
    ''' cleared so the same choice can fire again. Clearing raises this event again with Nothing,
    ''' and the Nothing check below stops that call.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading = True Then Exit Sub

        Dim myValue As Object = cboOpcije.EditValue

        If myValue Is Nothing Then Exit Sub
        Dim pValue As String = myValue.ToString
        Select Case pValue
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' Opens the column chooser at the grid's right edge.
                GView.ColumnsCustomization(New Point(GControl.Width, GControl.Top + Me.Top))
            Case "3"
                ' An empty filter also shows inactive rows; the active-only filter is not restored
                ' until the form is opened again.
                myFilter = "" ' prikazi sve
                dvMain.RowFilter = myFilter
                ButtonsEnabled()
        End Select
        cboOpcije.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Setting keys have the form "UserID|FormName|Setting"; for user 5 the size key is
    ''' "5|EventsForm|Size". A missing key or a bad value throws, and the Catch exits, so any
    ''' geometry not yet applied keeps its default.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            GControl.ForceInitialize() ' Must be called before RestoreLayout Method
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                Me.StartPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
                Exit Sub
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes the three entries that LoadUserSettings reads, using the same key pattern. StartUp is
    ''' stored as Manual so the restored Location takes effect.
    ''' </summary>
    Private Sub SaveUserSettings()
        ' Snimi setting grida
        GView.SaveLayoutToXml(putDoXML)
        ' Snimi setting forme
        Dim oUserSettings As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        ' Size
        oUserSettings.SettingName = "Size"
        oUserSettings.Value1 = Me.ClientSize.Width
        oUserSettings.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(oUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        ' Location
        oUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        oUserSettings.SettingName = "Location"
        oUserSettings.Value1 = Me.Location.X
        oUserSettings.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(oUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        ' StartUp
        oUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        oUserSettings.SettingName = "StartUp"
        oUserSettings.Value1 = FormStartPosition.Manual
        oUserSettings.Value2 = FormStartPosition.Manual ' is not in use
        GetUser.UserSettings.Save(oUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    ''' <summary>
    ''' Only the layout file is deleted. Because LoadUserSettings reads size and position only when
    ''' that file exists, the stored geometry is ignored from then on. The form closes only if the
    ''' file existed.
    ''' </summary>
    Private Sub DeleteUserSettings()
        ' Brise setting grida
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enter on the checkbox sends a Tab keystroke to move to the next control and is marked
    ''' handled so it goes no further.
    ''' </summary>
    Private Sub ceAktivno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ceAktivno.KeyPress
        Select Case CShort(Asc(e.KeyChar))
            Case 13
                SendKeys.Send("{tab}")
                e.Handled = True
        End Select
    End Sub

    Private Sub lblBoja_Click(sender As Object, e As EventArgs) Handles lblBoja.Click
        ' Clicking the colour label resets the colour to 0.
        ceBoja.EditValue = 0
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtNaziv.GotFocus,
        txtOdDat.GotFocus, txtDoDat.GotFocus, txtNapomena.GotFocus
        ' sender is typed as Object, so SelectAll is resolved late-bound at run time.
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Every required field is checked before anything is saved, and all the failures are collected
    ''' into one message.
    ''' </summary>
    Private Sub Snimi()
        ' Snimi
        Dim oJoins As New classEvents
        Dim newID As Int32 = 0
        Dim msgtxt As String = ""
        Dim iFocus As Control = Nothing
        ' With the name and end date empty, the message is the LR(176) line, then " - " plus
        ' lblNaziv's text, then " - " plus lblDoDat's text; focus goes to txtNaziv, the first
        ' empty field.
        If txtNaziv.Text = "" Then
            If msgtxt = "" Then
                msgtxt = LR(176, -1) & vbCrLf
                iFocus = txtNaziv
            End If
            msgtxt = msgtxt & " - " & lblNaziv.Text & vbCrLf
        End If

        If txtOdDat.Text = "" Then
            If msgtxt = "" Then
                msgtxt = LR(176, -1) & vbCrLf
                iFocus = txtOdDat
            End If
            msgtxt = msgtxt & " - " & lblOdDat.Text & vbCrLf
        End If

        If txtDoDat.Text = "" Then
            If msgtxt = "" Then
                msgtxt = LR(176, -1) & vbCrLf
                iFocus = txtDoDat
            End If
            msgtxt = msgtxt & " - " & lblDoDat.Text & vbCrLf
        End If

        If msgtxt <> "" Then
            WarningMessage(msgtxt & vbCrLf & LR(352, -1))
            iFocus.Focus()
            Exit Sub
        End If

        Dim myBOJA As String = ""
        ' Boja
        If ceBoja.EditValue = Nothing Then
            myBOJA = 0
        Else
            myBOJA = ceBoja.EditValue
        End If
        ' SNIMI
        newID = oJoins.Snimi(isNew, myID, gHotel_ObjekatID, txtNaziv.Text, txtOdDat.EditValue, txtDoDat.EditValue, txtNapomena.Text, ceAktivno.Checked, myBOJA)
        oJoins.Dispose()

        ' Popuni GRID
        Dim newRowData As DataRow
        ' A new record gets a fresh row from the table; an edit reuses the DataRow at myRowIndex.
        If isNew Then
            newRowData = dsMain.Tables(0).NewRow
        Else
            newRowData = GView.GetDataRow(myRowIndex)
        End If

        newRowData("POG_ID") = newID
        newRowData("POG_OBJEKATID") = gHotel_ObjekatID
        newRowData("POG_NAZIV") = txtNaziv.Text
        ' The dates are stored as the editors' display text, not as their EditValue.
        newRowData("POG_ODDAT") = txtOdDat.Text
        newRowData("POG_DODAT") = txtDoDat.Text
        newRowData("POG_NAPOMENA") = txtNapomena.Text
        newRowData("POG_AKTIVNO") = ceAktivno.Checked
        newRowData("POG_BOJA") = myBOJA

        ' Only new rows are added; an edited row is already in the table.
        If isNew Then
            dsMain.Tables(0).Rows.Add(newRowData)
        End If

        GControl.RefreshDataSource()
        ' Finds the handle of the row holding newID, searching from handle 0.
        If isNew Then myRowIndex = GView.LocateByValue(0, col_ID, newID)
        GView.SelectRow(myRowIndex)
        GView.FocusedRowHandle = myRowIndex

        ' After saving, the form returns to browse mode, and ButtonsEnabled re-enables the buttons
        ' now that the list has at least one visible row.
        Sviraj("STAVKA")
        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub
End Class
