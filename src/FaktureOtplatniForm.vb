' Shows the installment schedule for one document in a grid and lets the user create, delete and
' print it through the CloudRM service. The caller sets the Friend fields before showing the form.
' Load then fills the captions and header amounts, fetches the rows, and derives the installment
' count, first date and first-installment flag from those rows. Creating or deleting a plan calls
' the service and then reloads the grid. Grid layout and window size and position are saved and
' restored per user, and the options combo triggers the save or delete.
Imports System.IO

Public Class FaktureOtplatniForm

    ''' <summary>
    ''' These Friend fields must be set by the caller before the form is shown, because Load uses
    ''' them to fill the header and to key every service call and the printed report.
    ''' </summary>
    Friend myRMZID As Integer = 0
    Friend myDOK As String = ""
    Friend myDatumDok As Date = Nothing
    Friend myIznosBezPDV As Decimal = 0
    Friend myIznosSaPDV As Decimal = 0
    Friend myPartnerID As String = ""
    Friend myPartnerNaziv As String = ""
    Friend myPrimalacOpis As String = ""
    ''' <summary>
    ''' Passed only to the grid population call.
    ''' </summary>
    Friend myBezPreracuna As Boolean = False
    ''' <summary>
    ''' The layout file shared by LoadUserSettings, SaveUserSettings and DeleteUserSettings; its
    ''' presence decides whether anything is restored at all.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_FaktureOtplatniForm_GV.xml"
    ''' <summary>
    ''' True from the constructor until the end of Load, so that filling cboOpcije does not run its
    ''' save or delete handler.
    ''' </summary>
    Private isLoading As Boolean

    ''' <summary>
    ''' PopulateGRID must run before LoadDynamic, because LoadDynamic reads the grid rows and
    ''' overwrites the amounts set by LoadFields.
    ''' </summary>
    Private Sub FaktureOtplatniForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'kada se u Forms_LoadSettings ili LoadUserSettings nalazi forma.show ili dialog, handleri ne rade
        isLoading = True
        Resursi()
        PopulateComboOpcije()
        LoadFields()
        PopulateGRID()
        LoadDynamic()
        isLoading = False
    End Sub
    ''' <summary>
    ''' Restores the saved layout and window placement right after the controls exist, before Load
    ''' runs.
    ''' </summary>
    Sub New()
        'InitializeComponent je metoda sa automatski generisanim kodom koji definiše elemente forme
        isLoading = True
        InitializeComponent()
        LoadUserSettings()
    End Sub
    Private Sub Resursi()
        Me.Text = LR(3194)
        GCFaktura.Text = LR(1203) 'dokument
        GCKreiraj.Text = LR(508) 'kreiraj
        btnIzlaz.Text = LR(15, 1)
        btnPrint.Text = LR(160, 0)
        lblDok.Text = LR(1203) 'dokument
        lblDatDok.Text = LR(939) 'datum dok
        lblVPV.Text = LR(2031)
        lblMPV.Text = LR(2032)
        lblPDV.Text = LR(1970)
        lblBrojRata.Text = LR(2399)
        lblDatumPrveRate.Text = LR(3195)
        cePDVPrvaRata.Text = LR(3196)
        btnKreiraj.Text = LR(508) & " >"
        colFAO_RBR.Caption = LR(481) 'rbr
        colFAO_DATUM.Caption = LR(261) 'datum
        colFAO_RATA.Caption = LR(1900) 'rata
        colFAO_PLACENO.Caption = LR(1329) 'placeno
        colRazlika.Caption = LR(1355) 'razlika

    End Sub
    Private Sub LoadFields()
        txtDok.Text = myDOK
        ' LoadDynamic later parses this text back with CDate to compute the default first
        ' installment date.
        txtDatDok.Text = FormatDateTime(myDatumDok, DateFormat.ShortDate)
        txtVPV.Text = FormatNumber(myIznosBezPDV, 2)
        txtMPV.Text = FormatNumber(myIznosSaPDV, 2)
        ' The tax amount is shown as the gross amount minus the net amount.
        txtPDV.Text = FormatNumber(myIznosSaPDV - myIznosBezPDV, 2)
        lblPartner.Text = myPartnerNaziv
        lblPrimalac.Text = myPrimalacOpis
    End Sub
    ''' <summary>
    ''' With an empty grid, sets defaults and exits, so the header amounts from LoadFields stay. For
    ''' example, a document dated 15.01 gives 12 installments starting 15.02. With rows present, the
    ''' count, first date and totals come from the existing schedule.
    ''' </summary>
    Private Sub LoadDynamic()
        'broj i datum rata
        If GView.RowCount = 0 Then
            txtBrojRata.Text = 12 'Default
            cePDVPrvaRata.Checked = False
            deDatumPrveRate.EditValue = DateAdd(DateInterval.Month, 1, CDate(txtDatDok.Text))
            Exit Sub
        Else
            txtBrojRata.Text = GView.RowCount
            deDatumPrveRate.EditValue = CDate(GView.GetRowCellValue(0, colFAO_DATUM))
            ' A first installment that differs from the second means tax was put in the first
            ' installment. With only one row, the checkbox keeps its current state.
            If GView.RowCount > 1 Then
                Dim prvaRata As Decimal = 0
                Dim drugaRata As Decimal = 0
                prvaRata = CDec(GView.GetRowCellValue(0, colFAO_RATA))
                drugaRata = CDec(GView.GetRowCellValue(1, colFAO_RATA))
                If prvaRata = drugaRata Then
                    cePDVPrvaRata.Checked = False
                Else
                    cePDVPrvaRata.Checked = True
                End If
            End If
        End If

        ' The totals are rebuilt from the sum of the installment column. For example, a sum of
        ' 117.00 gives tax 117×17/117 = 17.00 and net 100.00.
        Dim Iter As Integer = 0
        Dim Ukupno As Decimal = 0
        For Iter = 0 To GView.RowCount - 1
            Ukupno += GView.GetRowCellValue(Iter, colFAO_RATA)
        Next
        txtMPV.Text = FormatNumber(Ukupno, 2)
        txtPDV.Text = FormatNumber((Ukupno * 17) / 117, 2)
        ' Net is computed from the already rounded gross and tax texts, so the three fields add up
        ' exactly.
        txtVPV.Text = FormatNumber(CDec(txtMPV.Text) - CDec(txtPDV.Text), 2)

    End Sub
    Private Sub PopulateGRID()
        ' A new client with the auto-login credentials and service address is built for each call;
        ' create and delete use the same pattern.
        Dim cloudR As New CloudRM.CloudRMClient
        cloudR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudR.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim myDataSet As New DataSet("Grid")

        Try
            ' The first table of the returned DataSet becomes the grid source. On an exception the
            ' channel is aborted rather than closed, and the grid keeps its previous source.
            myDataSet = cloudR.Fakture_OP_PopulateGrid(gFirmaGUID, myRMZID, myDOK, myDatumDok, myPartnerID, GetFirma.ZatvaranjeHronoloski, myBezPreracuna)
            cloudR.Close()
            GControl.DataSource = myDataSet.Tables(0)

        Catch ex As Exception
            cloudR.Abort()
            WarningMessage(ex.Message)
        End Try

    End Sub
    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        KreirajOtplatniPlan()
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub
    Private Sub cmdObrisi_Click(sender As Object, e As EventArgs) Handles cmdObrisi.Click
        ObrisiOtplatniPlan()
    End Sub
    Private Sub LoadUserSettings()

        ' Nothing is restored unless the layout file exists. A missing or bad size, location or
        ' start setting is swallowed, so the form keeps its designer defaults.
        If File.Exists(putDoXML) Then
            Me.GControl.ForceInitialize()
            Me.GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' Settings keys have the form UserID|form name|setting name, matching those
                ' written by SaveUserSettings.
                Me.StartPosition = CType(GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1, Integer)
                Me.ClientSize = New System.Drawing.Size(CType(GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, Integer), CType(GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2, Integer))
                Me.Location = New System.Drawing.Point(CType(GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, Integer), CType(GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2, Integer))
            Catch ex As Exception

            End Try
        End If

    End Sub
    Private Sub SaveUserSettings()
        Dim settings As classUserSettings

        ' Writes the grid layout file first, then three keyed settings. StartUp is always stored
        ' as FormWindowState.Normal.
        Me.GView.SaveLayoutToXml(putDoXML)

        settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settings.SettingName = "Size"
        settings.Value1 = Me.ClientSize.Width
        settings.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(settings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settings.SettingName = "Location"
        settings.Value1 = Me.Location.X
        settings.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(settings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        settings.SettingName = "StartUp"
        settings.Value1 = FormWindowState.Normal
        settings.Value2 = 0
        GetUser.UserSettings.Save(settings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

    End Sub
    Private Sub DeleteUserSettings()

        ' Only the layout file is removed; the stored size and location stay but are ignored on
        ' the next open, because LoadUserSettings requires the file.
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Builds a two-row lookup table: ID 0 saves the user settings and ID 1 deletes them, as
    ''' handled in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim myTable As New DataTable("Opcije")
        myTable.Columns.Add("ID", Type.GetType("System.Int16"))
        myTable.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim myRow As DataRow

        myRow = myTable.NewRow
        myRow("ID") = 0
        myRow("Naziv") = LR(61)
        myTable.Rows.Add(myRow)
        myRow = myTable.NewRow
        myRow("ID") = 1
        myRow("Naziv") = LR(62)
        myTable.Rows.Add(myRow)

        Me.cboOpcije.Properties.DataSource = myTable
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"
        Dim Col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(Col)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim vr As Object = Me.cboOpcije.EditValue
        If vr IsNot Nothing Then
            Select Case vr.ToString
                Case "0"
                    'Snimi opis
                    SaveUserSettings()
                Case "1"
                    'Obrisi Opise
                    DeleteUserSettings()
            End Select
            ' Clearing the value lets the same option be picked again; the resulting change event
            ' arrives with Nothing and is skipped by the check above.
            Me.cboOpcije.EditValue = Nothing
        End If
    End Sub
    Private Sub KreirajOtplatniPlan()
        ' An existing schedule must be confirmed before it is replaced; answering No leaves it
        ' untouched.
        If GView.RowCount > 0 Then
            ShowYesNo(LR(3197), LR(2154), LR(21), False)
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If
        End If

        Dim cloudR As New CloudRM.CloudRMClient
        cloudR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudR.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim msg As String = ""
        Dim pdv As Short = 0
        ' The service takes the first-installment tax flag as a Short, 1 or 0.
        If cePDVPrvaRata.Checked Then
            pdv = 1
        Else
            pdv = 0
        End If
        Try
            ' The amounts are read from the text boxes, so edits normalized by txtMPV_Validating
            ' are what get sent. An empty return string means success; any other text is shown and
            ' the grid is not reloaded.
            msg = cloudR.Fakture_OP_Kreiraj(gFirmaGUID, myRMZID, CInt(txtBrojRata.Text), CDate(deDatumPrveRate.EditValue), pdv, CDec(txtVPV.Text), CDec(txtMPV.Text), CDec(txtPDV.Text), myDOK, myDatumDok, myPartnerID, GetFirma.ZatvaranjeHronoloski)
            cloudR.Close()
            If msg <> "" Then
                WarningMessage(msg)
                Exit Sub
            End If
        Catch ex As Exception
            cloudR.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        PopulateGRID()
    End Sub
    Private Sub ObrisiOtplatniPlan()
        ' Delete is offered only when the grid has rows, and it asks for confirmation first.
        If GView.RowCount > 0 Then
            ShowYesNo(LR(159) & " " & LR(3194) & ".", LR(2154), LR(159), False)
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If
            Dim cloudR As New CloudRM.CloudRMClient
            cloudR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            cloudR.ClientCredentials.UserName.Password = gAutoLoginPassword
            cloudR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Dim msg As String = ""
            Try
                ' As with creation, a non-empty reply is a message to show, and the grid is then
                ' left as it was.
                msg = cloudR.Fakture_OP_Obrisi(gFirmaGUID, myRMZID)
                cloudR.Close()
                If msg <> "" Then
                    WarningMessage(msg)
                    Exit Sub
                End If
            Catch ex As Exception
                cloudR.Abort()
                WarningMessage(ex.Message)
                Exit Sub
            End Try

            PopulateGRID()
        End If
    End Sub
    Private Sub Printaj()
        If GView.RowCount > 0 Then

            Dim report As DevExpress.XtraReports.UI.XtraReport
            ' The report is built from the same keys that identify the schedule in the service
            ' calls.
            report = New RMFaktureOtplatniReport(myRMZID, myDOK, myDatumDok, myPartnerID, False)
            Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(report, False)
            tool.ShowRibbonPreview()
            ' Brings the preview window in front of this form.
            tool.PreviewRibbonForm.BringToFront()

        End If
    End Sub

    ''' <summary>
    ''' Empty or non-numeric input becomes 0.00; otherwise the text is reformatted to two decimals.
    ''' Tax and net are then recomputed, for example 234 gives tax 34.00 and net 200.00.
    ''' </summary>
    Private Sub txtMPV_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtMPV.Validating
        If Me.txtMPV.Text = "" Then
            Me.txtMPV.Text = FormatNumber(0, 2)
        ElseIf Not IsNumeric(Me.txtMPV.Text) Then
            Me.txtMPV.Text = FormatNumber(0, 2)
        Else
            Me.txtMPV.Text = FormatNumber(Me.txtMPV.Text, 2)
        End If

        Me.txtPDV.Text = FormatNumber((CDec(Me.txtMPV.Text) * 17) / 117, 2)
        Me.txtVPV.Text = FormatNumber(CDec(Me.txtMPV.Text) - CDec(Me.txtPDV.Text), 2)
    End Sub
End Class
