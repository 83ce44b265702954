''' <summary>
''' Windows form that lists freight-vehicle travel orders in a grid and edits one order at a time in
''' a panel that takes the grid's place. The grid is filled from
''' classPutniVozilaTeretni.PopulateGrid. Novi, Izmjeni and KOPIRAJ fill the text boxes and call
''' LockBasicWindow(True); after that btnIzmjeni runs Snimi and btnIzlaz cancels, and both return
''' through LockBasicWindow(False). Snimi writes the text boxes into a DataRow, sends it to
''' classPutniVozilaTeretni.Snimi, and changes the bound DataTable only when that call returns an
''' empty string. The fields isLockedWindow, isNew and myRowIndex carry the mode, the
''' insert-or-update choice and the row to reselect between these calls, while isLoading keeps the
''' options combo quiet during setup; grid layout, window size and position are kept per user in an
''' XML file and the user settings store.
''' </summary>
Public Class PutniVozilaTeretniForm
    ''' <summary>
    ''' True while the edit panel is shown; btnIzmjeni_Click and btnIzlaz_Click read it to choose
    ''' between save and edit, or between cancel and close.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Set by Novi and KOPIRAJ and cleared by Izmjeni; Snimi uses it to choose between inserting a
    ''' new DataRow and updating the focused one, and LockBasicWindow uses it to pick which control
    ''' gets focus.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' Guards comboOpcije_SelectedIndexChanged so that filling the combo on load, and resetting its
    ''' index to -1, do not run an option.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle that Snimi selects and focuses after a save; Izmjeni stores the edited row's
    ''' handle, and for inserts Snimi replaces it with the handle found by the order number.
    ''' </summary>
    Private myRowIndex As Int32
    ''' <summary>
    ''' Grid layout file in the user's Documents folder: written by SaveUserSettings, restored in
    ''' the constructor, deleted by DeleteUserSettings.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PutniVozilaForm_GV.xml"
    Private myTip As String = LR(652, -1)     ' ŠIFRARNICI --> PUTNI NALOZI - TERETNA VOZILA
    Private myTip2 As String = LR(653, -1)    ' ŠIFRARNICI --> NOVI PUTNI NALOG - TERETNA VOZILA

    Private originalIzmjeniTop As Integer   ' Vertical offset of the Izmjeni button from the Novi button

    Public Sub New()
        InitializeComponent() ' This call is required by the designer.
        ' Runs in the constructor, before Load binds the grid, so the saved column layout is
        ' already in place when data arrives.
        LoadUserSettings()
        ' Measured after InitializeComponent, so the gap comes from the designer positions. For
        ' example, Novi at Y 12 and Izmjeni at Y 48 give 36, which LockBasicWindow(False) adds
        ' back after edit mode has moved btnIzmjeni.
        originalIzmjeniTop = btnIzmjeni.Location.Y - btnNovi.Location.Y
    End Sub

    Private Sub PutniVozilaTeretniForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1804)
        ' Cancelling the event suppresses the form's default context-help mode once the help topic
        ' has been opened.
        e.Cancel = True
    End Sub

    Private Sub PutniVozilaForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Stays True until the end of Load so that PopulateComboOpcije adding items cannot trigger
        ' an option.
        isLoading = True

        ' Pre-fills the year column of the grid's new-item row with the current year.
        GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, colPV_GODINA, Year(Now))

        PopulateGrid()
        isLockedWindow = False
        Resursi()
        PopulateComboOpcije()

        isLoading = False
    End Sub

    Private Sub ButtonsEnabled()
        ' Edit, delete and print need at least one row; the permission check below can still
        ' switch edit, delete and new off.
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        ' A Sifrarnici right of 1, or offline mode, makes the list read-only, while print keeps
        ' the state set from the row count; both operands of Or are always evaluated.
        If GetUser.UserRights.Item(gFirmaGUID).Sifrarnici = 1 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every visible caption is loaded through LR; the second driver and passenger reuse the first
    ''' one's text with " 2" appended, so grid columns and panel labels stay in step.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(2452, -1)   ' ŠIFRARNICI --> PUTNI NALOZI - TERETNA VOZILA

        lblTIP.Text = myTip
        xTP1.Text = LR(281, -1)
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        btnPrintajNalog.Caption = LR(2555, -1)   ' Printaj Putni Nalog

        colPV_BROJ.Caption = LR(369, -1)
        colPV_DATUM.Caption = LR(261, -1)
        colPV_GODINA.Caption = LR(853, -1)
        colPV_VOZAC.Caption = LR(367, -1)
        colPV_VOZAC2.Caption = LR(367, -1) & " 2"
        colPV_PUTNIK.Caption = LR(2458, -1)
        colPV_PUTNIK2.Caption = LR(2458, -1) & " 2"
        colPV_RELACIJA.Caption = LR(647, -1)
        colPV_VOZILO.Caption = LR(648, -1)
        colPV_SJEDISTA.Caption = LR(2496, -1)
        colPV_NOSIVOST.Caption = LR(2500, -1)
        colPV_UKUPNAMASA.Caption = LR(2554, -1)
        colPV_REGISTRACIJA.Caption = LR(187, -1)

        lblPV_BROJ.Text = LR(369, -1)
        lblPV_DATUM.Text = LR(261, -1)
        lblPV_VOZAC.Text = LR(367, -1)
        lblPV_VOZAC2.Text = LR(367, -1) & " 2"
        lblPV_PUTNIK.Text = LR(2458, -1)
        lblPV_PUTNIK2.Text = LR(2458, -1) & " 2"
        lblPV_RELACIJA.Text = LR(647, -1)
        lblPV_VOZILO.Text = LR(648, -1)
        lblPV_SJEDISTA.Text = LR(2496, -1)
        lblPV_NOSIVOST.Text = LR(2500, -1)
        lblPV_UKUPNAMASA.Text = LR(2554, -1)
        lblPV_REGISTRACIJA.Text = LR(187, -1)
    End Sub

    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        ' In edit mode this button carries the save caption set by LockBasicWindow, so a click
        ' saves instead of opening another edit.
        If isLockedWindow Then
            Snimi()
        Else
            Izmjeni()
        End If
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Printaj(0)
    End Sub

    Private Sub btnPrintajNalog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintajNalog.ItemClick
        Printaj(1)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' In edit mode the exit button acts as cancel: the panel is hidden without saving, and the
        ' text boxes keep their values until the next ClearFields.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    Private Sub PopulateGrid()
        ' The first table of the returned data set becomes the grid source; Brisi and Snimi later
        ' add and remove rows on this DataTable directly.
        GControl.DataSource = classPutniVozilaTeretni.PopulateGrid.Tables(0)
        ButtonsEnabled()
    End Sub

    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        ' Enter and Delete go through Izmjeni and Brisi, whose Enabled checks apply the same
        ' rights and empty-grid rules as the buttons.
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double click on a data row opens it; negative handles such as group or
        ' new-item rows are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If (e.RowHandle >= 0) Then
                Izmjeni()
            End If
        End If
    End Sub

    Private Sub GView_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GView.RowCountChanged
        ' Keeps the buttons in step after filtering, deleting or inserting rows.
        ButtonsEnabled()
    End Sub

    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            ' Edit mode moves btnIzmjeni into the hidden print button's place and puts the tab
            ' control exactly over the grid, so the two swap within the same area.
            btnIzmjeni.Location = New Point(btnPrintaj.Location.X, btnPrintaj.Location.Y)
            btnPrintaj.Visible = False
            isLockedWindow = True
            lblTIP.Text = myTip2

            xTC.Location = New Point(GControl.Left, GControl.Top)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Enabled = True
            btnIzmjeni.Visible = True
            btnIzmjeni.Text = LR(162, 0)
            btnBrisi.Visible = False
            btnIzlaz.Text = LR(15, 0)
            comboOpcije.Visible = False
        Else
            isLockedWindow = False
            ' Uses the designer offset measured in the constructor rather than a fixed coordinate.
            btnIzmjeni.Location = New Point(btnNovi.Location.X, btnNovi.Location.Y + originalIzmjeniTop)
            lblTIP.Text = myTip

            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            ' btnIzmjeni is enabled here regardless of rights; the callers that leave edit mode
            ' follow with ButtonsEnabled to apply permissions again.
            btnIzmjeni.Enabled = True
            btnIzmjeni.Visible = True
            btnIzmjeni.Text = LR(158, 0)
            btnBrisi.Visible = True
            btnPrintaj.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            comboOpcije.Visible = True
        End If
        ' When entering edit mode, isNew still holds the previous action's value, because Novi,
        ' Izmjeni and KOPIRAJ set it and their own focus after this call.
        If isNew Then
            btnNovi.Focus()
        Else
            GControl.Focus()
        End If
    End Sub

    Private Sub ClearFields()
        txtPV_BROJ.Text = ""
        ' The date box starts at today; every other box is emptied.
        txtPV_DATUM.Text = Today
        txtPV_VOZAC.Text = ""
        txtPV_VOZAC2.Text = ""
        txtPV_PUTNIK.Text = ""
        txtPV_PUTNIK2.Text = ""
        txtPV_RELACIJA.Text = ""
        txtPV_VOZILO.Text = ""
        txtPV_SJEDISTA.Text = ""
        txtPV_NOSIVOST.Text = ""
        txtPV_UKUPNAMASA.Text = ""
        txtPV_REGISTRACIJA.Text = ""
    End Sub

    Private Sub Novi()
        ' The Enabled check applies the permission and offline rules set by ButtonsEnabled.
        If btnNovi.Enabled Then
            LockBasicWindow(True)
            ClearFields()
            txtPV_BROJ.Enabled = True
            ' The suggested number comes from GetNextBroj, and the box stays editable so the user
            ' can change it before saving.
            txtPV_BROJ.Text = classPutniVozilaTeretni.GetNextBroj
            txtPV_BROJ.Select()
            txtPV_BROJ.Focus()
            isNew = True
            ' Snimi finds a newly inserted row by its number, so no handle is kept here.
            myRowIndex = 0
        End If
    End Sub

    Private Sub Izmjeni()
        ' Called from Enter and double-click as well as the button, so this check also blocks
        ' editing for read-only users and on an empty grid.
        If btnIzmjeni.Enabled Then
            If GView.FocusedRowHandle >= 0 Then
                Dim myBroj As String = GView.GetRowCellValue(GView.FocusedRowHandle, colPV_BROJ).ToString()

                ClearFields()   ' Dvostruki klik na grid ubacuje text u neke kontrole TEXTBOX ... zbog toga clear fields

                LockBasicWindow(True)

                txtPV_BROJ.Text = myBroj
                txtPV_DATUM.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colPV_DATUM)
                txtPV_VOZAC.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_VOZAC))
                txtPV_VOZAC2.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_VOZAC2))
                txtPV_PUTNIK.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_PUTNIK))
                txtPV_PUTNIK2.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_PUTNIK2))
                txtPV_RELACIJA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_RELACIJA))
                txtPV_VOZILO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_VOZILO))
                txtPV_SJEDISTA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_SJEDISTA))
                txtPV_NOSIVOST.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_NOSIVOST))
                txtPV_UKUPNAMASA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_UKUPNAMASA))
                txtPV_REGISTRACIJA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_REGISTRACIJA))

                ' Snimi writes into the focused row, not into this handle; the handle is used only
                ' to reselect the row afterwards.
                myRowIndex = GView.FocusedRowHandle
                ' The order number cannot be changed while editing an existing order.
                txtPV_BROJ.Enabled = False
                txtPV_VOZAC.Select()
                txtPV_VOZAC.Focus()
                isNew = False
            End If
        End If
    End Sub

    Private Sub Brisi()
        ' Če brisi button uopšte enabled | ＃1 Record PREVIEW | ＃2 Yellow Record COMPLETELY Filtered | ⓷ New Record
        If btnBrisi.Enabled Then
            ' Negative handles (no focused row, the new-item row, the auto-filter row and group
            ' rows) have no data row to delete.
            If GView.FocusedRowHandle >= 0 Then
                Dim myError As String = ""
                ' Number and date identify the order for classPutniVozilaTeretni.Brisi; a
                ' non-empty return keeps the row in the grid.
                Dim myBroj As String = GView.GetRowCellValue(GView.FocusedRowHandle, colPV_BROJ)
                Dim myDatum As Date = GView.GetRowCellValue(GView.FocusedRowHandle, colPV_DATUM)

                myRowIndex = GView.FocusedRowHandle
                ' With an empty number no backend call is made, myError stays empty, and the row
                ' is only removed from the grid.
                If myBroj <> "" Then
                    myError = classPutniVozilaTeretni.Brisi(myBroj, myDatum)
                End If

                If (myError = "") Then
                    ' The DataRow is removed from the bound DataTable itself; RowCountChanged then
                    ' updates the buttons.
                    GControl.DataSource.Rows.Remove(GView.GetDataRow(myRowIndex))
                    ' Selection moves up one row: deleting handle 3 selects handle 2, while
                    ' deleting the first row leaves the selection to the grid.
                    If myRowIndex > 0 And GView.RowCount > 0 Then GView.SelectRow(myRowIndex - 1)
                End If
            End If
        End If
    End Sub

    Private Sub Printaj(ByVal Nacin As Short)
        Select Case Nacin
            Case 0
                ' PRINTAJ JEDAN ODABRANI DOKUMENT
                Dim myReport As DevExpress.XtraReports.UI.XtraReport = New ALPutniVozilaTeretniReport(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_BROJ).ToString())
                ' The report is built for the focused row's order number and shown in a ribbon
                ' preview.
                Dim myPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
                myPrintTool.ShowRibbonPreview()
            Case 1
                ' PRINTAJ GRID
                Dim myF As String = "Line.System - " & GetFirma.FirmaIme
                Dim myN As String = Text
                Dim myT As String = ""
                Dim myFT As String = My.Application.Info.Copyright
                Dim myFN As String = "[Page # of Pages #]"
                ' The user appears as first name, surname initial and a full stop; with the firm's
                ' DatumNaDokumentima flag set, the current date and time are appended.
                Dim myUser As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
                If GetFirma.DatumNaDokumentima Then myUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
                ' Old content is cleared first so repeated prints do not stack a second set of
                ' header and footer texts.
                CType(PrintableComponent1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter).Header.Content.Clear()
                CType(PrintableComponent1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter).Footer.Content.Clear()
                CType(PrintableComponent1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter).Header.Content.AddRange(New String() {myF, myN, myT})
                CType(PrintableComponent1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter).Footer.Content.AddRange(New String() {myFT, myFN, myUser})
                ' CreateDocument rebuilds the printout from the grid's current state before the
                ' preview opens.
                PrintableComponent1.CreateDocument()
                PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
        End Select
    End Sub

    Private Sub PopulateComboOpcije()
        Dim comboItem As DevExpress.XtraEditors.Controls.ImageComboBoxItem
        ' Each item's value is its position, 0 to 3, which comboOpcije_SelectedIndexChanged uses
        ' to pick the action; the last argument chooses the image.
        comboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(61, -1), 0, 3)   ' Save Layout
        comboOpcije.Properties.Items.Add(comboItem)
        comboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(62, -1), 1, 4)   ' Reset Layout
        comboOpcije.Properties.Items.Add(comboItem)
        comboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(138, -1), 2, 2)   ' Choose Columns
        comboOpcije.Properties.Items.Add(comboItem)
        comboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(1943, -1), 3, 1)   ' COPY RECORD
        comboOpcije.Properties.Items.Add(comboItem)
    End Sub

    Private Sub comboOpcije_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboOpcije.SelectedIndexChanged
        If Not isLoading Then
            Select Case comboOpcije.SelectedIndex
                Case 0 ' Snimi Layout
                    SaveUserSettings()
                Case 1 ' Reset Layout
                    DeleteUserSettings()
                Case 2 ' Choose Columns
                    ' The column chooser opens at a point offset by the grid's width and the
                    ' form's position, 300 pixels below the grid's top.
                    GView.ColumnsCustomization(New Point(GControl.Width + Left, Top + GControl.Top + 300))
                Case 3 ' Kopiraj
                    KOPIRAJ()
            End Select
            ' Resetting to -1 under isLoading lets the same option be chosen again later without
            ' running it now.
            isLoading = True
            comboOpcije.SelectedIndex = -1
            isLoading = False
        End If
    End Sub

    Private Sub KOPIRAJ()
        ' Če izmjeni button uopšte enabled
        If btnIzmjeni.Enabled Then
            ' Če je nešta odabrano
            If GView.FocusedRowHandle >= 0 Then
                ' The copy is saved as a new record, so Snimi locates its row by number rather
                ' than by this index.
                myRowIndex = 0

                ClearFields() 'Dvostruki klik na GRID ubacuje text u neke kontrole TEXTBOX ... zbog toga clear fields 

                LockBasicWindow(True)

                ' The copy takes a fresh number from GetNextBroj; every other field, the date
                ' included, comes from the focused row.
                txtPV_BROJ.Text = classPutniVozilaTeretni.GetNextBroj
                txtPV_DATUM.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colPV_DATUM)
                txtPV_VOZAC.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_VOZAC))
                txtPV_VOZAC2.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_VOZAC2))
                txtPV_PUTNIK.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_PUTNIK))
                txtPV_PUTNIK2.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_PUTNIK2))
                txtPV_RELACIJA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_RELACIJA))
                txtPV_VOZILO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_VOZILO))
                txtPV_SJEDISTA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_SJEDISTA))
                txtPV_NOSIVOST.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_NOSIVOST))
                txtPV_UKUPNAMASA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_UKUPNAMASA))
                txtPV_REGISTRACIJA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPV_REGISTRACIJA))

                txtPV_BROJ.Enabled = True
                txtPV_VOZAC.Select()
                txtPV_VOZAC.Focus()
                isNew = True
            End If
        End If
    End Sub

    Private Sub LoadUserSettings()
        ' Size, position and start mode are restored only when the layout file exists, so after a
        ' layout reset they are not applied either.
        If System.IO.File.Exists(putDoXML) Then
            ' ForceInitialize creates the grid's columns so the layout can be applied while still
            ' in the constructor.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' Settings are keyed as user ID, form name and setting name joined by "|"; a
                ' missing or unreadable entry ends the Try and leaves values already assigned in
                ' place.
                Me.StartPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString() & "|Size").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString() & "|Size").Value2))
                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString() & "|Location").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString() & "|Location").Value2))
            Catch ex As System.Exception

            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        Dim mySetting As New classUserSettings(GetUser.UserID, Me.Name.ToString())
        mySetting.SettingName = "Size"
        mySetting.Value1 = Me.ClientSize.Width
        mySetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString() & "|Size")

        mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        mySetting.SettingName = "Location"
        mySetting.Value1 = Me.Location.X
        mySetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString() & "|Location")

        mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        mySetting.SettingName = "StartUp"
        ' StartUp is stored as 0, which as a FormStartPosition is Manual, so the saved Location is
        ' used when the form next opens.
        mySetting.Value1 = CStr(0)
        mySetting.Value2 = CStr(0)
        GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        ' Only the layout file is deleted, and the form closes so the default layout appears on
        ' the next opening; size and location entries stay in the settings store.
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub txtPV_DATUM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPV_DATUM.KeyPress
        ' 13 je ascii code za ENTER
        If Asc(e.KeyChar) = 13 Then
            ' Enter in the date box moves focus to the next control, and Handled keeps the key
            ' from reaching the editor.
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPV_PUTNIK.GotFocus, txtPV_VOZAC.GotFocus, txtPV_RELACIJA.GotFocus,
        txtPV_VOZILO.GotFocus, txtPV_BROJ.GotFocus, txtPV_VOZAC2.GotFocus, txtPV_REGISTRACIJA.GotFocus, txtPV_PUTNIK2.GotFocus, txtPV_NOSIVOST.GotFocus, txtPV_DATUM.GotFocus,
        txtPV_SJEDISTA.GotFocus, txtPV_UKUPNAMASA.GotFocus
        ' sender is an Object, so SelectAll is resolved at run time, and every control in the
        ' Handles list must provide it.
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs when either seats or capacity loses focus and overwrites the total mass, so a value
    ''' typed directly into that box is replaced on the next recalculation.
    ''' </summary>
    Private Sub RacunajMasu()
        ' An empty or non-numeric input is written back as 0 with two decimals, so the sum always
        ' has two operands.
        If Not IsNumeric(txtPV_SJEDISTA.Text) Then txtPV_SJEDISTA.Text = FormatNumber(0, 2)
        If Not IsNumeric(txtPV_NOSIVOST.Text) Then txtPV_NOSIVOST.Text = FormatNumber(0, 2)
        ' Parsing and formatting both follow the current culture: 2 and 3.5 give 5.50.
        txtPV_UKUPNAMASA.Text = CDec(txtPV_SJEDISTA.Text) + CDec(txtPV_NOSIVOST.Text)
        txtPV_UKUPNAMASA.Text = FormatNumber(txtPV_UKUPNAMASA.Text, 2)
    End Sub

    Private Sub txtPV_SJEDISTA_LostFocus(sender As Object, e As EventArgs) Handles txtPV_SJEDISTA.LostFocus
        RacunajMasu()
    End Sub

    Private Sub txtPV_NOSIVOST_LostFocus(sender As Object, e As EventArgs) Handles txtPV_NOSIVOST.LostFocus
        RacunajMasu()
    End Sub

    Private Sub Snimi()
        Dim myError As String = ""
        Dim myErrorField As Control = Nothing

        ' Each missing required field adds a line under one heading; the focus target ends on the
        ' last failing field, so with both number and driver empty the driver box gets focus.
        If txtPV_BROJ.Text = "" Then
            myError = LR(176, -1) & vbNewLine
            myError = myError & " - " & lblPV_BROJ.Text & vbNewLine
            myErrorField = txtPV_BROJ
        End If

        ' An empty or minimum date is replaced by today so that Year below works on a real date.
        If txtPV_DATUM.Text = "" Or txtPV_DATUM.EditValue = Date.MinValue Then
            txtPV_DATUM.Text = Today
        End If

        If txtPV_VOZAC.Text = "" Then   ' obavezno uneseno
            If myError = "" Then
                myError = LR(176, -1) & vbNewLine
            End If
            myError = myError & " - " & lblPV_VOZAC.Text & vbNewLine
            myErrorField = txtPV_VOZAC
        End If

        If myError <> "" Then
            WarningMessage(myError & vbNewLine & LR(352, -1)) ' Polja označena crvenom bojom je obavezno uneti ...
            myErrorField.Focus()
            Exit Sub
        End If

        Dim myRow As DataRow
        If isNew Then
            ' The new row is created from the table schema but added only after the backend
            ' accepts it, so a failed insert leaves the table unchanged.
            myRow = CType(GControl.DataSource, DataTable).NewRow
        Else
            myRow = GView.GetDataRow(GView.FocusedRowHandle)
            ' AcceptChanges before editing makes the current values the original ones, so
            ' RejectChanges on failure restores the row as it was before this save.
            myRow.AcceptChanges()
        End If

        ' The year column is taken from the date rather than entered separately.
        myRow.Item("PV_GODINA") = Year(txtPV_DATUM.Text)
        myRow.Item("PV_BROJ") = txtPV_BROJ.Text
        myRow.Item("PV_DATUM") = txtPV_DATUM.Text
        myRow.Item("PV_VOZAC") = txtPV_VOZAC.Text
        myRow.Item("PV_VOZAC2") = txtPV_VOZAC2.Text
        myRow.Item("PV_PUTNIK") = txtPV_PUTNIK.Text
        myRow.Item("PV_PUTNIK2") = txtPV_PUTNIK2.Text
        myRow.Item("PV_RELACIJA") = txtPV_RELACIJA.Text
        myRow.Item("PV_VOZILO") = txtPV_VOZILO.Text
        myRow.Item("PV_SJEDISTA") = txtPV_SJEDISTA.Text
        myRow.Item("PV_NOSIVOST") = txtPV_NOSIVOST.Text
        myRow.Item("PV_UKUPNAMASA") = txtPV_UKUPNAMASA.Text
        myRow.Item("PV_REGISTRACIJA") = txtPV_REGISTRACIJA.Text

        Dim myReturn As String = String.Empty

        ' isNew tells the backend whether to insert or update; an empty return means success, and
        ' anything else is shown as the warning text.
        myReturn = classPutniVozilaTeretni.Snimi(isNew, myRow)

        If myReturn = "" Then
            If isNew Then
                CType(GControl.DataSource, DataTable).Rows.Add(myRow)
            Else
                ' Marks the edited row as unchanged once the backend has stored it.
                myRow.AcceptChanges()
            End If
        Else
            WarningMessage(myReturn)
            If isNew Then
                txtPV_BROJ.SelectAll()
                txtPV_BROJ.Focus()
            Else
                txtPV_VOZAC.SelectAll()
                txtPV_VOZAC.Focus()
            End If
            If isNew Then
                Exit Sub
            Else
                myRow.RejectChanges()
                Exit Sub
            End If
        End If

        ' For an insert, the new row's handle is found by searching the number column from handle
        ' 0.
        If isNew Then myRowIndex = GView.LocateByValue(0, colPV_BROJ, txtPV_BROJ.Text)

        GView.SelectRow(myRowIndex)
        GView.FocusedRowHandle = myRowIndex

        Sviraj("STAVKA")
        ' After a successful save the panel closes and the buttons are recalculated for the new
        ' row count.
        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub
End Class
