''' <summary>
''' Shows the company's event log for a chosen year in a grid, fetched from a remote service, and
''' lets the user print it, open it in a report form, or delete entries. Load sets captions and
''' fills the year list before the first grid fill, and the myLoading flag stops the year combo's
''' change event from fetching again during that setup. Each service call builds its own client with
''' the global auto-login credentials and endpoint, closes it on success and aborts it on failure.
''' After a password prompt, Ctrl+D deletes the focused entry and Ctrl+A deletes every entry for the
''' focused row's user.
''' </summary>
Public Class EventlogForm
    ''' <summary>
    ''' Stays True until Load finishes, so that setting cboGodina.EditValue in PopulateCBOGodine
    ''' does not start a second PopulateGrid through cboGodina_SelectedIndexChanged.
    ''' </summary>
    Dim myLoading As Boolean = True

    Private Sub EventlogForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1007)

        ' Cancelling stops the form from going into its default help mode after the help topic has
        ' been opened.
        e.Cancel = True
    End Sub

    Private Sub EventlogForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myLoading = True
        SetHourGlass(True)

        Resursi()
        PopulateCBOGodine()

        ' The grid is filled after the year list because PopulateGrid reads cboGodina.EditValue.
        PopulateGrid()
        SetHourGlass(False)
        myLoading = False
    End Sub

    Private Sub PopulateCBOGodine()
        Dim vGodina As Int32 = 0

        ' Entry 0 is followed by the years 2010 through 2030, which makes 22 items in all.
        cboGodina.Properties.Items.Add(0)
        For vGodina = 2010 To 2030
            cboGodina.Properties.Items.Add(vGodina)
        Next

        Try
            ' The current year is assigned as a string while the items are integers. If the
            ' assignment throws, the value falls back to 0.
            cboGodina.EditValue = Year(Now).ToString
        Catch
            cboGodina.EditValue = 0
        End Try

    End Sub

    Private Sub cboGodina_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboGodina.SelectedIndexChanged
        If myLoading = True Then Exit Sub

        PopulateGrid()
    End Sub

    Private Sub PopulateGrid()
        Dim ws As New CloudAlati.CloudAlatiClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim dt As New DataTable

        ' The date and both filter strings are always passed as these fixed values, so only the
        ' selected year changes between calls. For example, 2024 reaches the service as the Short
        ' 2024.
        Dim vDatum As Date = CDate("01-01-1900")
        Dim vFilter As String = ""
        Dim vFilterVrijednosti As String = ""

        Dim vERR As String = ""

        Try

            ' vERR is read after the call, so service-side errors come back through it instead of
            ' as exceptions. Only the first table of the returned DataSet is bound to the grid.
            dt = ws.Log_Grid(gFirmaGUID, vDatum, vFilter, vFilterVrijednosti, CShort(cboGodina.EditValue), vERR).Tables(0)

            If vERR <> "" Then
                WarningMessage(vERR)
            Else
                GControl.DataSource = dt

            End If

            ws.Close()
        Catch ex As Exception
            ' The client is aborted rather than closed after an exception, because a faulted
            ' channel cannot be closed cleanly.
            ws.Abort()
            MessageBox.Show(ex.ToString)
        End Try

        dt.Dispose()
    End Sub

    Private Sub EventlogForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            If e.KeyCode = Keys.D Then
                ShowInputForm("Lozinka:", True, "lorneTra EDI")

                ' The text typed in the prompt must match the EventLogPassword app setting
                ' exactly, including case, before anything is deleted.
                If String.Equals(gInputFormOdogovor, System.Configuration.ConfigurationManager.AppSettings("EventLogPassword")) Then

                    Dim ws As New CloudAlati.CloudAlatiClient()
                    ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                    ws.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

                    Dim vERR As String = ""
                    Dim vLOG_ID As Integer = 0
                    Dim vROWindex As Integer = 0
                    Try
                        ' Exit Sub inside the Try still runs the Finally block, so the client is
                        ' aborted even when no row is focused.
                        If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646 Then Exit Sub

                        vLOG_ID = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colLOG_ID))
                        vROWindex = GView.FocusedRowHandle

                        ' An ID of zero or less skips the service call entirely.
                        If vLOG_ID <= 0 Then Exit Sub

                        vERR = ws.Log_Delete(gFirmaGUID, vLOG_ID)

                        ws.Close()

                        If vERR <> "" Then
                            WarningMessage(vERR)
                            Exit Sub
                        End If

                    Catch ex As Exception
                        MessageBox.Show(ex.ToString)
                        Exit Sub
                    Finally
                        ' The Finally block aborts any client that did not reach Closed, which
                        ' covers early exits, service errors before Close and exceptions.
                        If ws.State <> ServiceModel.CommunicationState.Closed Then ws.Abort()
                    End Try

                    ' The row is removed locally instead of refetching the data, and focus moves
                    ' up one row. Deleting row 5 focuses row 4, while deleting row 0 stays on row
                    ' 0.
                    If vROWindex >= 0 And GView.RowCount > 0 Then

                        GView.DeleteRow(vROWindex)
                        GView.ClearSelection()
                        GView.SelectRow(Math.Max(vROWindex - 1, 0))
                        GView.FocusedRowHandle = Math.Max(vROWindex - 1, 0)

                    End If

                End If

            End If

            If e.KeyCode = Keys.A Then
                ShowInputForm("Lozinka:", True, "lorneTra EDI")

                If String.Equals(gInputFormOdogovor, System.Configuration.ConfigurationManager.AppSettings("EventLogPassword")) Then

                    Dim ws As New CloudAlati.CloudAlatiClient()
                    ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                    ws.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

                    Dim vERR As String = ""
                    Dim vLOG_userid As String = 0
                    Try
                        If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646 Then Exit Sub

                        ' The user ID from the focused row decides which entries Log_DeleteAll
                        ' removes.
                        vLOG_userid = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colLOG_USERID))

                        vERR = ws.Log_DeleteAll(gFirmaGUID, vLOG_userid)

                        ws.Close()

                        If vERR <> "" Then
                            WarningMessage(vERR)
                            Exit Sub
                        End If

                    Catch ex As Exception
                        MessageBox.Show(ex.ToString)
                        Exit Sub
                    Finally
                        If ws.State <> ServiceModel.CommunicationState.Closed Then ws.Abort()
                    End Try

                    ' The grid is refetched here, unlike the single delete, because any number of
                    ' rows may have gone.
                    PopulateGrid()

                End If

            End If

        End If
    End Sub

    Private Sub Resursi()
        Me.Text = LR(745, -1)   'Sistemske poruke-Eventlog
        lblTIP.Text = LR(2361, -1)  'OVDJE MOŽETE PREGLEDATI SVE SISTEMSKE PORUKE!
        btnIzlaz.Text = LR(56, 1) 'IZLAZ
        btnPrint.Text = LR(160, 0) 'Print

        colLOG_DATUM_VRIJEME.Caption = LR(261, -1)  'datum/vrijeme
        colLOG_USERID.Caption = LR(6, -1)   'Korisnik
        colLOG_EVENT.Caption = LR(745, -1)  'sistemske poruke - Eventlog
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")

        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub Printaj()
        Dim vLinija1 As String = "lorneTra EDI - " & GetFirma.FirmaIme

        Dim vLinija2 As String = Me.Text
        Dim vLinija3 As String = ""
        Dim vFooter1 As String = My.Application.Info.Copyright
        Dim vFooter2 As String = "[Page # of Pages #]"
        Dim vFooter3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima = True Then
            vFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            vFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim vfooterH As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponent11.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        ' The existing content is cleared first so that repeated prints do not add the lines
        ' again.
        vfooterH.Header.Content.Clear()
        vfooterH.Footer.Content.Clear()

        vfooterH.Header.Content.AddRange(New String() {vLinija1, vLinija2, vLinija3})
        vfooterH.Footer.Content.AddRange(New String() {vFooter1, vFooter2, vFooter3})

        PrintableComponent11.CreateDocument()
        PrintableComponent11.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Dim frmP As New Izvještaj

        frmP.MdiParent = Me.MdiParent           'ovo je da bi otvorio dijete od parent-a '020514
        ' The report receives the grid's current data source, which is the rows for the selected
        ' year.
        frmP.dtAnaliza = GControl.DataSource    '160519 - data source
        frmP.Show()
    End Sub

End Class
