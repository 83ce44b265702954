' Shows a grid of cloud firms fetched from a licence web service and lets the user save or discard
' the grid layout and window geometry. The constructor restores any saved layout before Load runs,
' and Load then fills the option combo and binds the service data. The option combo works as a
' one-shot command menu: each choice runs once and the combo is cleared again. A context menu
' prints the grid with a custom header and footer, or opens a modeless dialog whose callback
' writes its results back into the matching grid row.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraExport.Xls
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraGrid
Imports System.ServiceModel


Public Class CloudForm
    Dim myFirmaID As String = ""
    Dim myLoading As Boolean = True
    ''' <summary>
    ''' Layout file in the user's Documents folder. Its presence decides whether saved settings are
    ''' restored and whether the reset option does anything.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_CloudForm_GV.xml"
    Dim isLockedWindow As Boolean = False
    Dim myRowIndex As Integer = 0

    ''' <summary>
    ''' Passed as the only argument to the service call that fills the grid.
    ''' </summary>
    Dim BAToken As String = "11223344"
    Private Sub CloudForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Stays True until both population steps finish, so the combo's EditValueChanged handler
        ' ignores changes made while the data is bound.
        myLoading = True

        PopulateComboOpcije()
        PopulateGrid()

        isLockedWindow = False

        myLoading = False
    End Sub

    ''' <summary>
    ''' LoadUserSettings runs here, before Load binds any data, so the restored column layout is in
    ''' place when PopulateGrid sets the data source.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()
    End Sub

    ''' <summary>
    ''' Builds an in-memory ID/label table so the lookup combo stores the numeric ID and shows the
    ''' localized label; the IDs 0 to 2 are the cases matched in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim myRow As DataRow = dt.NewRow
        myRow.Item("ID") = 0
        myRow.Item("Naziv") = LR(61, -1) '"Resetuj kolone"
        dt.Rows.Add(myRow)
        myRow = dt.NewRow
        myRow.Item("ID") = 1
        myRow.Item("Naziv") = LR(62, -1) '"Podrazumjevana širina kolona"
        dt.Rows.Add(myRow)
        myRow = dt.NewRow
        myRow.Item("ID") = 2
        myRow.Item("Naziv") = LR(138, -1) '"Odabir kolona"
        dt.Rows.Add(myRow)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col1 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col1)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        ' Events raised while the form is loading are ignored.
        If myLoading = False Then
            If cboOpcije.EditValue IsNot Nothing Then
                Select Case cboOpcije.EditValue.ToString
                    Case "0" 'Resetuj kolone
                        SaveUserSettings()
                    Case "1" 'Podrazumjevana sirina kolona
                        DeleteUserSettings()
                    Case "2" 'Odabir kolona
                        ' The customization window opens just right of the grid and lower down;
                        ' with Left 100, grid width 800, Top 50 and grid top 40 it opens at (900,
                        ' 390).
                        GView.ColumnsCustomization(New Point(Me.GControl.Width + Me.Left, Me.Top + Me.GControl.Top + 300)) 'Odabir kolona
                End Select
                ' Clearing the value raises this event again, but the IsNot Nothing check then
                ' skips it, so choosing the same option again still fires.
                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

#Region "Grid View Functionality - Load/Save User Settings"

    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            ' The grid must be initialized before a layout can be applied to it.
            Me.GControl.ForceInitialize()
            Me.GView.RestoreLayoutFromXml(putDoXML)  'Load the saved grid layout

            ' Each setting is read from a key of the form "UserID|FormName|Setting". Any missing
            ' key or bad value is swallowed, so the form keeps its designer size and position.
            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try

        End If

    End Sub

    Private Sub SaveUserSettings()
        ' Filters are cleared first so they are not written into the saved layout and reapplied on
        ' the next open.
        GView.ClearColumnsFilter() 'Ocisti sve filtere
        Me.GView.SaveLayoutToXml(putDoXML)

        'Save Form On Startup
        Dim us As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Size"
        us.Value1 = Me.ClientSize.Width
        us.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Location"
        us.Value1 = Me.Location.X
        us.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        ' StartUp is always stored as 0, and LoadUserSettings assigns it to StartPosition when the
        ' form opens.
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "StartUp"
        us.Value1 = 0
        us.Value2 = 0
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    ''' <summary>
    ''' Deleting the layout file makes the next open use the designer's defaults. The form closes
    ''' only when a file existed; otherwise nothing happens.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML) 'Delete the file
            Me.Close()
        End If
    End Sub

#End Region

#Region "Grid View of Cloud Firms"

    Private Sub PopulateGrid()

        Dim ds As New DataSet
        Dim licClient As New lorneTra.Cloud.Licence.CloudLicenceClient
        licClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        licClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint comes from the management URI lookup rather than from configuration, and
        ' the credentials come from the global auto-login values.
        licClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(GetManagementURI("CloudLicence"))
        Dim ErrorSoapMessage As String = String.Empty

        ' On failure the grid stays empty. Finally still releases the client after Exit Sub.
        Try
            ds = licClient.Firme_PopulateDG(BAToken)
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' A faulted channel is aborted because Close would throw on it; otherwise the client
            ' is closed normally.
            If licClient.State = CommunicationState.Faulted Then licClient.Abort() Else licClient.Close()
        End Try


        ' A copy of the first table is bound so the DataSet can be disposed right after.
        Me.GControl.DataSource = ds.Tables(0).Copy
        ds.Dispose()

    End Sub

#End Region

#Region "REST/SOAP Services Methods"

#End Region

#Region "Events - Grid"

    Private Sub GView_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
    End Sub

    Private Sub GView_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            'Trenutni red
            Dim _row = e.RowHandle
        End If
    End Sub


#End Region

#Region "Context Menu - GridView"

    Private Sub cm_printajListu_Click(sender As System.Object, e As System.EventArgs) Handles cm_printajListu.Click
        Dim FirmaNaziv As String = GetFirma.FirmaIme
        Dim HeaderCentralni As String = Me.Text
        Dim HeaderDesni As String = ""
        Dim FooterLijevo As String = My.Application.Info.Copyright
        Dim FooterCentralni As String = "[Page # of Pages #]" '"Stranica 1 od 1"
        ' Gives first name plus surname initial, e.g. a surname starting with K gives "… K. ". The
        ' If below overwrites this value either way.
        Dim FooterDesni As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima = True Then
            ' Appends the current date and time when the firm has dates on documents turned on.
            FooterDesni = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            FooterDesni = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' The three header strings and three footer strings fill the left, centre and right slots
        ' in order. The footer's centre slot holds the page-number placeholder.
        Dim pageHF As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()
        pageHF.Header.Content.AddRange(New String() {FirmaNaziv, HeaderCentralni, HeaderDesni})
        pageHF.Footer.Content.AddRange(New String() {FooterLijevo, FooterCentralni, FooterDesni})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub

    Private Sub cm_Crna_Click(sender As System.Object, e As System.EventArgs) Handles cm_Crna.Click
        Dim CLForma As New CloudFormCrna()
        CLForma.myFirmaID = Me.GView.GetFocusedRowCellValue(Me.colF_FIRMAID)
        ' The date is passed only when the cell is not empty, so the dialog's own default date is
        ' kept for firms that have no date.
        If Convert.ToString(Me.GView.GetFocusedRowCellValue(Me.coldatumCrnaLista)) <> "" Then CLForma.myDatum = Me.GView.GetFocusedRowCellValue(Me.coldatumCrnaLista)
        CLForma.myCheck = Me.GView.GetFocusedRowCellValue(Me.colF_CRNALISTA)
        ' The dialog is shown modeless, so the grid is updated later, through CrnaCallBack, and
        ' not when this method returns.
        CLForma.myCallBack = New SetTriStringaDelegat(AddressOf CrnaCallBack)
        CLForma.Show()
    End Sub

    ''' <summary>
    ''' Changes the grid row whose firm ID matches FirmaID, not the row focused when the callback
    ''' runs. The dialog is shown modeless, so focus may have moved since it opened.
    ''' </summary>
    Private Sub CrnaCallBack(ByVal FirmaID As String, ByVal Datum As String, ByVal CheckCrna As String)

        ' Values are compared as strings. The loop stops at the first match, so a duplicate ID
        ' updates only the first row, and an ID with no match changes nothing.
        For i As Integer = 0 To Me.GView.DataRowCount - 1
            If Convert.ToString(Me.GView.GetRowCellValue(i, Me.colF_FIRMAID)) = FirmaID Then
                Me.GView.SetRowCellValue(i, Me.coldatumCrnaLista, Datum)
                Me.GView.SetRowCellValue(i, Me.colF_CRNALISTA, CheckCrna)
                Exit For
            End If
        Next
        ' Refreshes the view so the changed cells are shown.
        Me.GView.RefreshData()


    End Sub

#End Region

End Class
