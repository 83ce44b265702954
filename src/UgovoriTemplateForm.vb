' Shows a grid of records that the CloudAlati service returns for the current firm, with a derived
' TIPNAZIV column filled in on the client. The New button, the Edit button, Enter and a
' double-click open a modeless UgovoriTemplateSingle editor, which reports back through
' TemplateCallBack so the grid reloads and refocuses the edited row. Delete asks for confirmation,
' calls the service and reloads the grid. Grid layout is saved to an XML file in the user's
' documents folder, and window size and position go to GetUser.UserSettings. The constructor
' restores these, and Load fills the captions, the combo and the grid while isLoading mutes the
' combo's handler.
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Public Class UgovoriTemplateForm
    ''' <summary>
    ''' Starts True so comboOpcije_SelectedIndexChanged ignores every change until Load has
    ''' finished; the handler also sets it briefly when it resets its own selection.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Set by Brisi to the focused row handle just before a confirmed delete, and to 0 otherwise.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' One fixed layout file per Windows user, shared by LoadUserSettings, SaveUserSettings and
    ''' DeleteUserSettings.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_UgovoriTemplateForm_GV.xml"
    ''' <summary>
    ''' Order matters: isLoading is cleared only after the combo is filled, so only later selections
    ''' made by the user run a command.
    ''' </summary>
    Private Sub UgovoriTemplateForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Resursi()
        PopulateComboOpcije()
        PopulateGrid()
        isLoading = False
    End Sub
    Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the grid and form properties exist, and before Load so
        ' the restored start position, size and location apply before the form first appears.
        LoadUserSettings()

    End Sub
    Private Sub Resursi()
        Me.Text = LR(523) & " Template"
        lblTIP.Text = LR(3307)
        colUT_ID.Caption = "ID"
        colUT_TIP.Caption = LR(938)
        colTIPNAZIV.Caption = LR(938)
        colUT_NAZIV.Caption = LR(336)
        colUT_DATUM_VRIJEME.Caption = LR(261)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

    End Sub
    ''' <summary>
    ''' The client uses the global auto-login credentials and the endpoint from Get_BL_Service_URI.
    ''' If the call throws, a warning is shown and the grid keeps its old data; the client is closed
    ''' on both paths.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim ds As New DataSet
        Dim cl As New CloudAlati.CloudAlatiClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim results As String = String.Empty

        Try
            ds = cl.UT_PopulateGrid(gFirmaGUID)
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            cl.Close()
        End Try

        Dim i As Integer = 0
        ' Assumes the returned table already has a TIPNAZIV column, and fills it from UT_TIP.
        ' AcceptChanges then marks these client-side edits as unchanged.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ds.Tables(0).Rows(i).Item("TIPNAZIV") = GetUgovorTemplateTipNaziv(ds.Tables(0).Rows(i).Item("UT_TIP"))
        Next
        ds.AcceptChanges()

        ' Binding a copy of the table means disposing the DataSet on the next line does not affect
        ' the grid's data source.
        GControl.DataSource = ds.Tables(0).Copy
        ds.Dispose()

    End Sub
    ''' <summary>
    ''' The item values 0 to 3 are the indexes handled by comboOpcije_SelectedIndexChanged; the
    ''' third argument is the image index.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim item As ImageComboBoxItem
        item = New ImageComboBoxItem(LR(61), 0, 3)
        comboOpcije.Properties.Items.Add(item)
        item = New ImageComboBoxItem(LR(62), 1, 4)
        comboOpcije.Properties.Items.Add(item)
        item = New ImageComboBoxItem(LR(138), 2, 1)
        comboOpcije.Properties.Items.Add(item)
        item = New ImageComboBoxItem(LR(480), 3, 0)
        comboOpcije.Properties.Items.Add(item)
    End Sub
    ''' <summary>
    ''' The combo works as a one-shot command menu. After a command runs, the selection is reset to
    ''' -1 under isLoading so the reset does not trigger the handler again.
    ''' </summary>
    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged
        If isLoading = False Then
            Select Case comboOpcije.SelectedIndex
                Case 0
                    SaveUserSettings()
                Case 1
                    DeleteUserSettings()
                Case 2
                    ' Opens the column chooser with its X at the grid's width and its Y at the
                    ' form top plus the grid top plus 300.
                    GView.ColumnsCustomization(New Point(GControl.Width, MyBase.Top + GControl.Top + 300))
                Case 3
                    GView.OptionsView.ColumnAutoWidth = Not GView.OptionsView.ColumnAutoWidth
            End Select
            isLoading = True
            comboOpcije.SelectedIndex = -1
            isLoading = False
        End If
    End Sub
    ''' <summary>
    ''' Size and position are restored only when the layout file exists. ForceInitialize creates the
    ''' grid columns before the layout is applied. Settings keys have the form
    ''' "UserID|FormName|Setting", and any failure reading them is swallowed, which leaves the
    ''' designer defaults.
    ''' </summary>
    Private Sub LoadUserSettings()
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
    ''' Writes the grid layout, then three settings under the same keys LoadUserSettings reads.
    ''' StartUp is saved as 0, which is FormStartPosition.Manual when assigned on load, so the saved
    ''' Location is honoured.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)
        Dim userSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "Size"
        userSetting.Value1 = Me.ClientSize.Width
        userSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")
        userSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "Location"
        userSetting.Value1 = Me.Location.X
        userSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")
        userSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "StartUp"
        userSetting.Value1 = 0
        userSetting.Value2 = 0
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
    End Sub
    ''' <summary>
    ''' Does nothing if there is no layout file. Otherwise it deletes the file and closes the form.
    ''' The size and position entries stay in UserSettings, but they are skipped on the next open
    ''' because LoadUserSettings checks for the file first.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Opens the editor in new mode with myID -1. The editor is owned by this form and calls
    ''' TemplateCallBack when it needs the grid refreshed.
    ''' </summary>
    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        If btnNovi.Enabled = True Then
            Dim frmSingle As New UgovoriTemplateSingle With {
            .Owner = Me,
            .myID = -1,
            .myNew = True,
            .myCallBack = AddressOf TemplateCallBack
        }
            frmSingle.Show()
            frmSingle.BringToFront()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub
    ''' <summary>
    ''' Only a left double-click on a data row (handle 0 or above) opens the editor.
    ''' </summary>
    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then Izmjeni()
        End If
    End Sub
    ''' <summary>
    ''' Exits when editing is disabled, the grid is empty or no data row is focused; otherwise it
    ''' opens the editor for the focused row's UT_ID.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then Exit Sub
        If GView.RowCount = 0 Then Exit Sub
        If GView.FocusedRowHandle < 0 Then Exit Sub
        If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub
        Dim myID As Integer = 0

        myID = GView.GetRowCellValue(GView.FocusedRowHandle, colUT_ID)

        Dim frmSingle As New UgovoriTemplateSingle With {
            .Owner = Me,
            .myID = myID,
            .myNew = False,
            .myCallBack = AddressOf TemplateCallBack
        }
        frmSingle.Show()
        frmSingle.BringToFront()
    End Sub
    ''' <summary>
    ''' Reloads the grid, then scans the visible rows for the first one whose UT_ID equals ID and
    ''' selects and focuses it. If no row matches, focus stays wherever the reload left it.
    ''' </summary>
    Private Sub TemplateCallBack(ByVal ID As Integer, ByVal isNew As Boolean)
        PopulateGrid()
        Dim i As Integer = 0
        For i = 0 To GView.RowCount - 1
            If ID = GView.GetRowCellValue(i, colUT_ID) Then
                GView.ClearSelection()
                GView.SelectRow(i)
                GView.FocusedRowHandle = i
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Only IDs above 0 reach the confirmation and the service call. An empty result string means
    ''' success. A non-empty string or an exception is shown as a warning and skips the reload;
    ''' every other path reloads the grid.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled = False Then Exit Sub
        If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub
        Dim myID As Integer = 0
        myID = GView.GetRowCellValue(GView.FocusedRowHandle, colUT_ID)
        myRowIndex = 0
        If myID > 0 Then
            ' ShowYesNo reports the user's answer through the global gYesNo. The prompt shows the
            ' ID and the UT_NAZIV of the focused row.
            ShowYesNo(LR(2362) & " " & myID & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colUT_NAZIV), "", LR(21), False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            myRowIndex = GView.FocusedRowHandle
            Dim ds As New DataSet
            Dim cl As New CloudAlati.CloudAlatiClient
            cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            cl.ClientCredentials.UserName.Password = gAutoLoginPassword
            cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
            Dim results As String = String.Empty

            Try
                results = cl.UT_Brisi(gFirmaGUID, myID)
                If results <> "" Then
                    WarningMessage(results)
                    Exit Sub
                End If
            Catch ex As Exception
                WarningMessage(ex.ToString)
                Exit Sub
            Finally
                cl.Close()
            End Try

        End If
        PopulateGrid()
    End Sub

    Private Sub Printaj()
        Dim myTitle As String = "Example EDI - " & GetFirma.FirmaIme
        myTitle = Me.Text
        Dim myAppCopyright As String = My.Application.Info.Copyright
        Dim myPageXY As String
        myPageXY = "[Page # of Pages #]"
        Dim myUserNameAndDate As String
        myUserNameAndDate = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            myUserNameAndDate = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myUserNameAndDate = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' Get the PageHeaderFooter object.
        Dim phf As PageHeaderFooter = TryCast((TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)), PageHeaderFooter)
        ' Clear the PageHeaderFooter's header and footer, then fill the footer.
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Footer.Content.AddRange(New [String]() {myAppCopyright, myPageXY, myUserNameAndDate})

        ' Generate a report.
        PrintableComponentLink1.CreateDocument()

        ' Show its preview.
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub
    ''' <summary>
    ''' Draws the title in a 40-unit-high box half the page wide, starting at a quarter of the width
    ''' plus 40; for a client width of 800 the box starts at X 240 and is 400 wide. The firm name
    ''' sits in a 150 × 25 box at the top-left corner.
    ''' </summary>
    Private Sub PrintableComponentLink1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea
        Dim tb As TextBrick
        Dim tb2 As TextBrick
        ' Create a text brick for the report title and use most 
        ' of the header area for the text box. 
        tb = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(CSng((e.Graph.ClientPageSize.Width \ 4) + 40), 0, CSng(e.Graph.ClientPageSize.Width \ 2), 40),
            BorderSide.None)
        ' Specify the title's font and alignment.
        tb.Font = New Font("Tahoma", 14, FontStyle.Bold)
        tb.StringFormat = New BrickStringFormat(StringAlignment.Center)

        tb2 = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25),
            BorderSide.None)
        ' Specify the company name's font and alignment.
        tb2.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        tb2.StringFormat = New BrickStringFormat(StringAlignment.Near)

    End Sub

End Class
