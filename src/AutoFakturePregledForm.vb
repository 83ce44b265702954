' Lists the company's scheduled automatic invoice jobs fetched from the CloudRM service, and lets
' the user open one for editing or ask the service to repair it. Load restores the saved size and
' position, fills the options lookup, sets captions and then fills the grid, with isLoading held
' True so the options handler ignores changes raised meanwhile. Editing opens FaktureSCHForm
' modally with the focused row's values and a callback that updates that row's Enabled cell in
' place, while a repair calls the service and then reloads the whole grid. Each service call
' builds its own client with the global auto-login credentials and endpoint, closing it on success
' and aborting it otherwise.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Public Class AutoFakturePregledForm
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Only DeleteUserSettings uses this path: if the file exists it is deleted and the form
    ''' closes.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_AutoFakturePregledForm.xml"
    Private myTitle = LR(1468)

    Private Sub AutoFakturePregledForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1806)
        ' Cancelling stops the form's default help mode after the topic has been opened.
        e.Cancel = True
    End Sub

    Private Sub AutoFakturePregledForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        LoadUserSettings()
        PopulateComboOpcije()
        Resursi()
        PopulateGrid()
        isLoading = False

    End Sub

    Private Sub Resursi()
        Me.Text = myTitle
        lblTIP.Text = LR(2360)
        btnIzlaz.Text = LR(56, 1)
        btnIzmjeni.Text = LR(158, 0)
        colRMZ_SKLADISTE.Caption = LR(1040)
        colRMZ_DOK.Caption = LR(451)
        colRMZ_DATDOK.Caption = LR(261)
        colP_NAZIV.Caption = LR(452)
        colSCH_ENABLED.Caption = "Enabled"
    End Sub

    ''' <summary>
    ''' Binds the first table of the returned DataSet. If the call fails, the grid keeps whatever it
    ''' showed before and the error goes to GlobalServiceMessage.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim client As New CloudRM.CloudRMClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim ds As New DataSet("SCH")
        Dim blnSuccess As Boolean = False
        Try
            ds = client.FaktureSch_Grid(gFirmaGUID)
            client.Close()
            ' Set only after Close returns, so a failing Close still leads to Abort in Finally.
            blnSuccess = True
            GControl.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("AutoFakturePregledForm", ex.ToString)
        Finally
            If Not blnSuccess Then client.Abort()
        End Try
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs only when the grid has rows and a focused row (Int32.MinValue is the grid's invalid
    ''' handle). Only the year of the document date is passed, taken with Year().
    ''' </summary>
    Private Sub Izmjeni()
        If Not GView.RowCount = 0 Then
            If Not GView.FocusedRowHandle = Int32.MinValue Then
                Dim sch_faz_id As Integer = GView.GetFocusedRowCellValue(colSCH_FAZ_ID)
                Using frm As New FaktureSCHForm
                    frm._fakturaID = sch_faz_id
                    frm._FakturaBroj = GView.GetFocusedRowCellValue(colRMZ_DOK)
                    frm._FakturaGodina = Year(GView.GetFocusedRowCellValue(colRMZ_DATDOK))
                    frm._FakturaSkladiste = GView.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    ' The dialog calls this delegate back into EnabledCallback so the grid
                    ' reflects the new state without a reload.
                    frm.SetEnabledCallback = New PopulateRMDelegat(AddressOf EnabledCallback)
                    frm.ShowDialog()
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Zero marks the row disabled and any other ID marks it enabled. Because the dialog is modal,
    ''' the focused row is still the one that opened it. Only the bound table changes, not the
    ''' service data.
    ''' </summary>
    Private Sub EnabledCallback(ID As Int32)
        If ID = 0 Then
            GView.SetFocusedRowCellValue(colSCH_ENABLED, False)
        Else
            GView.SetFocusedRowCellValue(colSCH_ENABLED, True)
        End If

    End Sub

    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        PopraviTekuciJob()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        ' A left double click opens the row. Non-negative handles exclude group rows and other
        ' special rows.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The IDs 0 to 4 are matched as strings in cboOpcije_EditValueChanged, so both places must
    ''' stay in step.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim row As DataRow
        row = dt.NewRow
        row("ID") = 0
        row("Naziv") = LR(61)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 1
        row("Naziv") = LR(62)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 2
        row("Naziv") = "Popravi tekući Job"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 3
        row("Naziv") = "Popravi SVE Job-ove"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 4
        row("Naziv") = "Prikazi sve kolone"
        dt.Rows.Add(row)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col1 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col1)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        ' Skips changes raised while Load is still filling the lookup.
        If isLoading Then Exit Sub
        Dim objEd As Object = cboOpcije.EditValue
        If objEd IsNot Nothing Then
            Dim selValue As String = objEd.ToString
            Select Case selValue
                Case "0" 'Snimi setting
                    SaveUserSettings()
                Case "1" 'Obriši setting
                    DeleteUserSettings()
                Case "2"
                    PopraviTekuciJob()
                Case "3"
                    PopraviSVEJobove()
                Case "4"
                    PrikaziSveKolone()
            End Select
            ' Clearing lets the same option fire again next time. The resulting re-entry arrives
            ' with Nothing and is skipped by the check above.
            cboOpcije.EditValue = Nothing 'Obavezno da se predhodni EditValue resetuje
        End If

    End Sub

    ''' <summary>
    ''' Keys follow "UserID|FormName|Setting", matching SaveUserSettings. Any missing key or bad
    ''' value is swallowed, and since the statements run in order, a failure on Size keeps the
    ''' StartPosition already applied but skips Location.
    ''' </summary>
    Private Sub LoadUserSettings()
        Try
            ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the restored
            ' Location is honoured.
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Writes three settings (Size, Location, StartUp) under the same key pattern that
    ''' LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        Dim s As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        s.SettingName = "Size"
        s.Value1 = Me.ClientSize.Width
        s.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(s, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        s = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        s.SettingName = "Location"
        s.Value1 = Me.Location.X
        s.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(s, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        s = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        s.SettingName = "StartUp"
        s.Value1 = 0
        s.Value2 = 0
        GetUser.UserSettings.Save(s, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub PopraviTekuciJob()
        ShowYesNo("Ova opcija će pokušati popraviti selektirani Scheduler", "Da li ste sigurni da želite nastaviti?", "POPRAVKA")
        ' The answer is read from gYesNo after ShowYesNo. Anything other than NO counts as
        ' consent.
        If gYesNo <> ENUM_YES_NO.NO Then
            If Not GView.RowCount = 0 Then
                If Not GView.FocusedRowHandle = Int32.MinValue Then
                    Dim sch_faz_id As Integer = 0
                    sch_faz_id = GView.GetFocusedRowCellValue(colSCH_FAZ_ID)
                    Dim sch_id As Integer = 0
                    sch_id = GView.GetFocusedRowCellValue(colSCH_ID)
                    Dim client As New CloudRM.CloudRMClient
                    client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    client.ClientCredentials.UserName.Password = gAutoLoginPassword
                    client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

                    Dim stRez As String = ""
                    Dim blnSuccess As Boolean = False
                    Try

                        ' Sends the focused row's SCH_ID and SCH_FAZ_ID. A non-empty result is
                        ' shown as a warning and the grid is left as is, while an empty result
                        ' falls through to the reload below.
                        stRez = client.FaktureSch_FixJob(gFirmaGUID, sch_id, sch_faz_id)
                        client.Close()
                        blnSuccess = True
                        If Not stRez = "" Then
                            WarningMessage(stRez)
                            ' Exit Sub inside Try still runs Finally, but blnSuccess is already
                            ' True there, so the client is not aborted.
                            Exit Sub
                        End If

                    Catch ex As Exception
                        GlobalServiceMessage("AutoFakturePregledForm", ex.ToString)
                        Exit Sub
                    Finally
                        If Not blnSuccess Then client.Abort()
                    End Try
                    PopulateGrid()
                End If
            End If

        End If
    End Sub

    Private Sub PopraviSVEJobove()
        MsgBox("under construction")
    End Sub

    ''' <summary>
    ''' Shows all eight columns. Nothing in this form hides them again.
    ''' </summary>
    Private Sub PrikaziSveKolone()
        colSCH_ENABLED.Visible = True
        colSCH_FAZ_ID.Visible = True
        colSCH_ID.Visible = True
        colSCH_JOB_NAME.Visible = True
        colRMZ_DATDOK.Visible = True
        colRMZ_DOK.Visible = True
        colRMZ_SKLADISTE.Visible = True
        colP_NAZIV.Visible = True
    End Sub


End Class
