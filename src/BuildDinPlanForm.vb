' Loads the plan for the ID in MyPonudaID from the CloudBuild web service and shows it on the SC
' scheduler timeline, with one resource row per StavkaID. On load the form restores the saved
' window size and position, sets its captions, then fetches and binds the data. It then builds a
' one-entry options combo and sizes the rows to the form height. The only combo option saves the
' window size and position for next time. Printing has two paths: a preview of the scheduler
' through PrintableComponentLink1 with a custom header and footer, and a separate
' BuildDinPlanReport preview.
Imports DevExpress.XtraScheduler
Public Class BuildDinPlanForm

    ''' <summary>
    ''' Both PopulateSC and PrintajDinPlan read this value, so it must be set before the form is
    ''' shown.
    ''' </summary>
    Friend MyPonudaID As Integer
    ''' <summary>
    ''' Pixel height allowed per resource row in VelicinaSlotova.
    ''' </summary>
    Private SizeKoef As Decimal = 30

    Private Sub BuildDinPlanForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Restored first so that VelicinaSlotova, which runs last, reads the restored height.
        LoadUserSettings()
        SetHourGlass(True)
        ' If PopulateSC hits a service error it returns early, but the remaining steps still run
        ' and the hourglass is still turned off.
        Resursi()
        PopulateSC()
        PopulateComboOpcije()
        VelicinaSlotova()
        SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        Me.Text = LR(1452, -1)
        btnIzlaz.Text = LR(56, 0) : btnPrint.Text = LR(160, 0) 'Izlaz ' Štampa
        btnPrintCalendarDetails.Caption = LR(2098, -1)
    End Sub

    Private Sub PopulateSC()
        Dim dsDinPlan As New DataSet
        Dim cloudServiceClient As New CloudBuild.CloudBuildClient()
        cloudServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint comes from the URI configured for "CloudBuild" rather than from the proxy's
        ' default address.
        cloudServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim sMsg As String = String.Empty
        Try
            dsDinPlan = cloudServiceClient.DinPlan_PopulateSC(gFirmaGUID, MyPonudaID, gK, sMsg)
            cloudServiceClient.Close()

            ' A message from the service is only shown as a warning, and the returned data is
            ' still bound.
            If Not String.IsNullOrWhiteSpace(sMsg) Then WarningMessage(sMsg)
        Catch ex As System.Net.WebException
            cloudServiceClient.Abort()
            GlobalServiceMessage("BuildDinPlanForm-PopulateSC", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cloudServiceClient.Abort()
            WarningMessage(sMsg & " " & ex.ToString)
            Exit Sub
        End Try

        ' Appointments and resources both come from table 0 and are joined on StavkaID, so each
        ' appointment lands on its own item's row.
        DinStorage.Appointments.DataSource = dsDinPlan.Tables(0)
        DinStorage.Appointments.Mappings.Start = "Din_Pocetak"
        DinStorage.Appointments.Mappings.End = "Din_Kraj"
        DinStorage.Appointments.Mappings.Subject = "AppCaption"
        DinStorage.Appointments.Mappings.ResourceId = "StavkaID"
        DinStorage.Appointments.Mappings.Label = "Boja"

        DinStorage.Resources.DataSource = dsDinPlan.Tables(0)
        DinStorage.Resources.Mappings.Caption = "ResCaption"
        DinStorage.Resources.Mappings.Id = "StavkaID"

        ' Without a MINMAX row both dates are today, so BrojDana is 0 and the short-range branch
        ' is taken.
        Dim StartDate As Date = FMDT(Now, DateFormat.ShortDate)
        Dim EndDate As Date = FMDT(Now, DateFormat.ShortDate)
        If dsDinPlan.Tables.Contains("MINMAX") AndAlso dsDinPlan.Tables("MINMAX").Rows.Count > 0 Then
            StartDate = dsDinPlan.Tables("MINMAX").Rows(0)("MMIN")
            EndDate = dsDinPlan.Tables("MINMAX").Rows(0)("MMAX")
        End If
        Dim BrojDana As Integer = DateDiff(DateInterval.Day, StartDate, EndDate)

        ' Scales are chosen by the length of the range. For example, 45 days disables scale 3 and
        ' enables scale 4, 1000 days only disables scale 3, and 90 to 900 days keeps the designer
        ' setup.
        If BrojDana < 90 Then
            SC.Views.TimelineView.Scales(3).Enabled = False
            SC.Views.TimelineView.Scales(4).Enabled = True
        ElseIf BrojDana > 900 Then
            SC.Views.TimelineView.Scales(3).Enabled = False
        End If

        ' Starting two days early leaves some room before the first appointment.
        SC.Start = DateAdd(DateInterval.Day, -2, StartDate)
        SC.GoToDate(DateAdd(DateInterval.Day, -2, StartDate))
        dsDinPlan.Dispose()
    End Sub

    Private Sub PopulateComboOpcije()
        Dim dt As DataTable = New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dr As DataRow

        ' The only entry, with ID 0, which the handler below uses to save the settings.
        dr = dt.NewRow : dr("ID") = 0 : dr("Naziv") = LR(61, -1) : dt.Rows.Add(dr) ' Povratak
        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col1)
    End Sub

    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        Dim obj As Object = cboOpcije.EditValue
        If obj IsNot Nothing Then
            Dim strobj As String = obj.ToString()
            Select Case strobj
                Case "0"
                    SaveUserSettings()
            End Select
            ' Clearing the value lets the same entry be picked again. The change event this raises
            ' finds Nothing and does no work.
            cboOpcije.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Keys have the form UserID|FormName|SettingName, as in SaveUserSettings. Any failure, such as
    ''' a missing key, is swallowed and stops the later assignments, so the designer defaults stay
    ''' in effect from that point.
    ''' </summary>
    Private Sub LoadUserSettings()
        Try
            Me.StartPosition = GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|StartUp").Value1
            Me.ClientSize = New Size(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Size").Value1, GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Size").Value2)
            Me.Location = New Point(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Location").Value1, GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SaveUserSettings()
        Dim uco As New classUserSettings(GetUser().UserID, Me.Name.ToString)
        uco.SettingName = "Size"
        uco.Value1 = Me.ClientSize.Width
        uco.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(uco, GetUser().UserID + "|" + Me.Name.ToString + "|Size")

        uco = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        uco.SettingName = "Location"
        uco.Value1 = Me.Location.X
        uco.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(uco, GetUser().UserID + "|" + Me.Name.ToString + "|Location")

        uco = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        uco.SettingName = "StartUp"
        ' A value of 0 is FormStartPosition.Manual, so on the next load the saved Location is
        ' used.
        uco.Value1 = 0
        uco.Value2 = 0
        GetUser().UserSettings.Save(uco, GetUser().UserID + "|" + Me.Name.ToString + "|StartUp")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ") : Me.Close()
    End Sub

    Private Sub btnPrintCalendarDetails_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintCalendarDetails.ItemClick
        PrintajCaledarDetails()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrintajDinPlan()
    End Sub

    Private Sub VelicinaSlotova()
        ' Leaves 108 px for the rest of the form. With a height of 708, (708 - 108) / 30 gives 20
        ' rows. This runs only at load, not on resize.
        SC.TimelineView.ResourcesPerPage = (Me.Height - 108) / SizeKoef
    End Sub

    Private Sub PrintajCaledarDetails()
        Dim FirmaNaziv As String = "Line.System - " & GetFirma().FirmaIme
        Dim Header2 As String = LR(109, -1) : Dim Header3 As String = ""
        Dim LijeviDownFotter As String = My.Application.Info.Copyright
        Dim SredisnjiDownFotter As String = "[Page # of Pages #]"
        Dim DesniDownFotter As String = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "

        PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        PrintableComponentLink1.Margins.Top = 40
        PrintableComponentLink1.Margins.Bottom = 40
        PrintableComponentLink1.Margins.Left = 40
        PrintableComponentLink1.Margins.Right = 40

        ' The current date and time are added to the right footer only when the firm's setting
        ' asks for it.
        If GetFirma().DatumNaDokumentima = True Then
            DesniDownFotter = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now()
        Else
            DesniDownFotter = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If

        Dim PageHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        ' Clearing first stops content from piling up when the preview is opened more than once.
        ' The three strings fill the left, center and right parts, and the center placeholder
        ' shows page numbers.
        PageHF.Header.Content.Clear()
        PageHF.Footer.Content.Clear()
        PageHF.Header.Content.AddRange(New String() {FirmaNaziv, Header2, Header3})

        PageHF.Footer.Content.AddRange(New String() {LijeviDownFotter, SredisnjiDownFotter, DesniDownFotter})
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub

    Private Sub PrintajDinPlan()
        ' The report is built from MyPonudaID on its own, not from the data bound to the
        ' scheduler.
        Dim DinPlanReport As DevExpress.XtraReports.UI.XtraReport = New BuildDinPlanReport(MyPonudaID)
        Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(DinPlanReport, False)
        printTool.ShowRibbonPreview()
        ' Brings the preview window in front of this form.
        printTool.PreviewRibbonForm.BringToFront()
    End Sub
End Class
