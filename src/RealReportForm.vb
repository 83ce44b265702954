' Loads real-estate statistics from the cloud service into a pivot grid and lets the user print it
' with a custom header and footer. Load runs in a fixed order: localize captions, fetch and bind
' data, restore window placement, then fill the options combo, all while isLoading is True. The
' options combo either saves the window placement and pivot layout or deletes the layout file. The
' putDoXML path is shared by these three steps: saving creates the file, loading checks for it,
' and deleting removes it.
Imports LineWin
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid

Public Class RealReportForm
    ''' <summary>
    ''' Pivot layout file in the user's Documents folder; whether it exists also decides if
    ''' LoadUserSettings restores the window placement.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RealReportForm_GV.xml"
    ''' <summary>
    ''' Starts True so that EditValueChanged, raised while the combo is being filled during Load,
    ''' does not trigger a save or delete.
    ''' </summary>
    Dim isLoading As Boolean = True
    Private Sub RealReportForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        SetHourGlass(True)
        isLoading = True

        Resursi()
        PopulatePG()
        LoadUserSettings()
        ' Runs last while isLoading is still True, so setting up the combo cannot fire an option.
        PopulateComboOpcije()

        isLoading = False
        SetHourGlass(False)

    End Sub
    ''' <summary>
    ''' Form, button and column captions all come from LR, keyed by number, so they follow the
    ''' current language.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(1484, -1)
        btnCancel.Text = LR(15, -1)
        btnPrint.Text = LR(160, -1)

        colOBJEKAT.Caption = LR(2693, -1)
        colUGOVOR.Caption = LR(2401, -1)
        colZAKUPAC.Caption = LR(524, -1)
        colSTATUS.Caption = LR(462, -1)
        colVRSTADJELATNOSTI.Caption = LR(2284, -1)
        colProstor.Caption = LR(2849, -1)
        colETAZA.Caption = LR(2697, -1)
        colOZNAKA.Caption = LR(526, -1)
        colVRSTAIZVEDBE.Caption = LR(2261, -1)
        colMJESEC.Caption = LR(813, -1)
        colGODINA.Caption = LR(853, -1)
        colUSLUGA.Caption = LR(347, -1)
        colKOLICINA.Caption = LR(929, -1)
        colVPV.Caption = LR(2440, -1)
        colMPV.Caption = LR(2671, -1)
        colPUPUSTV.Caption = LR(1077, -1)
        colPOVRSINA.Caption = LR(250, -1)
        colFAKTURNAPOVRSINA.Caption = LR(533, -1)
    End Sub
    Private Sub PopulatePG()

        Dim ds As DataSet = New DataSet()
        Dim b() As Byte
        Dim Output As String = ""
        Dim CloseOK As Boolean = False

        ' The client authenticates with the global auto-login credentials, and its endpoint is
        ' resolved from the "CloudReal" service name.
        Dim realClient As LineWin.CloudRealEstate.CloudRealClient = New LineWin.CloudRealEstate.CloudRealClient()
        realClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        realClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        realClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Try
            ' Output comes back by reference; any non-empty text is shown as a service message and
            ' loading stops with the grid unbound.
            b = realClient.Statistika_PopulateGrid(gFirmaGUID, gLanguage, Output)
            realClient.Close()
            CloseOK = True
            If Output <> "" Then
                GlobalServiceMessage("RealReportForm_PopulatePG", Output)
                Exit Sub
            End If
        Catch er As Exception
            GlobalServiceMessage("RealReportForm_PopulatePG", er.ToString)
            Exit Sub
        Finally
            ' If the call threw before Close was reached, the channel is aborted instead.
            If CloseOK = False Then realClient.Abort()
        End Try

        ' When the service returns no bytes, the grid is left without a data source.
        If Not b Is Nothing Then
            Dim objMemoryStream As New IO.MemoryStream(b)
            ' The payload is a compressed DataSet; only its first table is bound to the pivot
            ' grid.
            ds = UnZip_MS_HDD(objMemoryStream)
            objMemoryStream.Dispose()
            ds.AcceptChanges()
            PivotGrid.DataSource = ds.Tables(0)
            ds.Dispose()
        End If


    End Sub
    Private Sub PopulateComboOpcije()

        ' Option rows use ID 0 for save and ID 1 for delete, matching the Select Case in
        ' cboOpcije_EditValueChanged.
        Dim Combo As DataTable = New DataTable("Opcije")
        Dim r As DataRow

        Combo.Columns.Add("ID", System.Type.GetType("System.Int16"))
        Combo.Columns.Add("Naziv", System.Type.GetType("System.String"))

        '0
        r = Combo.NewRow
        r("ID") = 0
        r("Naziv") = LR(61, -1)
        Combo.Rows.Add(r)

        '1
        r = Combo.NewRow
        r("ID") = 1
        r("Naziv") = LR(62, -1)
        Combo.Rows.Add(r)

        cboOpcije.Properties.DataSource = Combo
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        col = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        ' tmp is Nothing when the reset below re-raises this event, so that second pass exits
        ' here.
        If isLoading = True Then Exit Sub
        Dim tmp As Object = cboOpcije.EditValue
        If tmp Is Nothing Then Exit Sub

        Select Case tmp.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case Else

        End Select

        ' Clearing the value lets the same option be chosen again, since picking an unchanged
        ' value would raise no event.
        cboOpcije.EditValue = Nothing

    End Sub 'SETTINGS *****************************************************

    Private Sub LoadUserSettings()

        If IO.File.Exists(putDoXML) = False Then Exit Sub

        Try
            ' Keys follow UserID|FormName|SettingName, the same pattern SaveUserSettings writes. A
            ' missing key or bad value lands in the empty Catch, keeping whatever was assigned
            ' before the failure.
            Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, _
                                    GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)
            Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, _
                                    GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2)
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Saves Size, Location and StartUp under the keys LoadUserSettings reads. StartUp is stored as
    ''' Manual so the restored Location is honored.
    ''' </summary>
    Private Sub SaveUserSettings()

        Dim User_Sett As classUserSettings

        'Sirina i visina prozora
        User_Sett = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        User_Sett.SettingName = "Size"
        User_Sett.Value1 = Me.ClientSize.Width
        User_Sett.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(User_Sett, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        'Pozicija forme na ekranu
        User_Sett = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        User_Sett.SettingName = "Location"
        User_Sett.Value1 = Me.Location.X
        User_Sett.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(User_Sett, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        'Startup
        User_Sett = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        User_Sett.SettingName = "StartUp"
        User_Sett.Value1 = Windows.Forms.FormStartPosition.Manual
        User_Sett.Value2 = 0
        GetUser.UserSettings.Save(User_Sett, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

        ' Writing the layout creates the file whose presence enables restoring on the next load.
        PivotGrid.SaveLayoutToXml(putDoXML)

    End Sub

    Private Sub DeleteUserSettings()
        ' Only the layout file is removed and the stored window entries stay. Because the file is
        ' gone, the next load skips restoring them. With no file, the form stays open.
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub
    'END SETTINGS -------------------------------------------------

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub Printaj()
        'Header i Footer
        Dim Pomocni_Zag As String = "EDI - " & GetFirma.FirmaIme 'prvi red
        Dim Pomocni_Rep As String
        Dim Pomocni_Org As String = ""  'treci red
        Dim Copyright As String = My.Application.Info.Copyright 'Donji lijevi ugao
        ' Placeholder text that the printing system replaces with the current page and page count.
        Dim strNumbering As String = "[Page # of Pages #]" 'Donji sredni ugao
        Dim Pomocni_User As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " 'Donji desni ugao

        Pomocni_Rep = Text
        ' The footer shows first name, surname initial and a period, with the current date and
        ' time appended when the company enables dates on documents.
        If GetFirma.DatumNaDokumentima = True Then
            Pomocni_User = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Pomocni_User = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' Get the PageHeaderFooter.
        Dim phf As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)

        ' Clearing Header's and Footer's default contents.
        phf.Header.Content.Clear()
        ' Clearing first keeps repeated prints from adding to earlier header or footer contents.
        phf.Footer.Content.Clear()

        ' Adding strings to Header and Footer.
        phf.Header.Content.AddRange(New String() {Pomocni_Zag, Pomocni_Rep, Pomocni_Org})
        phf.Footer.Content.AddRange(New String() {Copyright, strNumbering, Pomocni_User})

        ' The document is rebuilt from the grid's current state before the ribbon preview opens in
        ' the form's look and feel.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

End Class
