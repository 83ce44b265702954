' Shows a guest's folio as text, fetched from the CloudHotel web service for the guest focused in
' a grid. Loading fills the guest grid from the service, restores the saved grid layout and window
' placement when a layout file exists, and fills the options lookup, all while IsLoading holds
' back the event handlers. It then requests the folio for the focused row. Caller-set myPartner
' and myVrsta values can preselect a guest row and a radio button. After loading, changing the
' focused row or the checked radio button requests the folio again with scope 0, 1 or 2, and
' printing sends the folio text to a rich-text preview with a header and footer.
Imports System.Data.SqlClient
Imports System.Xml
Imports System.IO

Imports DevExpress
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting

Public Class FolioForm
    'INDIVIDUALIZACIJA
    Friend myPosiljalac As String = ""
    ''' <summary>
    ''' Account value to locate in the guest grid on load; left empty, no row or radio button is
    ''' preselected.
    ''' </summary>
    Friend myPartner As String = ""
    ''' <summary>
    ''' On load, 0 checks rbSamoMene, 1 checks rbIstaSoba and any other value checks rbIstaGrupa.
    ''' </summary>
    Friend myVrsta As Integer = 0
    Friend MySobaID, MyGrupaID As Guid

    ''' <summary>
    ''' LoadUserSettings checks whether this layout file exists before restoring anything, and
    ''' DeleteUserSettings removes it.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_FolioForm_GV.xml"
    ''' <summary>
    ''' Stays True until setup finishes, so the row, radio and lookup handlers do not call the
    ''' service while the grid and controls are still being filled.
    ''' </summary>
    Dim IsLoading As Boolean = True

    Private dsGost As New DataSet
    Private dvManagerGost As DataViewManager
    Private dvGost As DataView

    Private Sub FolioForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        fHotFolio = Nothing
    End Sub

    Private Sub FolioForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsLoading = True

        ' The grid is filled before LoadUserSettings restores the layout onto it.
        Resursi()
        PopulateGCGosti()
        LoadUserSettings()
        PopulateComboOpcije()

        IsLoading = False

        ' Runs after IsLoading is cleared and fetches the folio for whichever row the grid focuses
        ' by default.
        PopulateFolio(0)

        If myPartner <> "" Then
            Dim Tmp1 As Integer = 0
            ' LocateByValue returns Integer.MinValue when no row matches, so the code falls back
            ' to row 0. Because IsLoading is already False, checking a radio button and focusing
            ' the row each run their handlers and fetch the folio again with the matching scope.
            Tmp1 = GView.LocateByValue(0, colKONTO, myPartner)
            If Tmp1 = Integer.MinValue Then Tmp1 = 0

            If myVrsta = 0 Then
                rbSamoMene.Checked = True
            ElseIf myVrsta = 1 Then
                rbIstaSoba.Checked = True
            Else
                rbIstaGrupa.Checked = True
            End If
            GView.SelectRow(Tmp1)
            GView.FocusedRowHandle = Tmp1
        End If
    End Sub

    Private Sub Resursi()
        Me.Text = "Folio - " & gHotel_ObjekatNaziv

        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnIzlaz.Text = LR(56, 1)

        Me.colKONTO.Caption = LR(181, -1)
        Me.colNAZIV.Caption = LR(336, -1)

        Me.GCClanovi.Text = LR(785, -1)
        Me.rbSamoMene.Text = LR(1048, -1)
        Me.rbIstaSoba.Text = LR(1057, -1)
        Me.rbIstaGrupa.Text = LR(1086, -1)

    End Sub

    Private Sub PopulateGCGosti()
        ' The client uses the auto-login credentials and an endpoint from Get_BL_Service_URI;
        ' PopulateFolio sets up its client the same way.
        Dim svc As New CloudHotel.CloudHotelClient
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' On success the channel is closed. On any exception it is aborted, a message is
            ' shown, and the method exits before binding, so the grid keeps no new data source.
            dsGost = svc.Folio_PopulateGCGosti(gFirmaGUID)
            svc.Close()
        Catch WebExc As Net.WebException
            svc.Abort()
            GlobalServiceMessage("FolioForm-PopulateGCGosti", WebExc.ToString)
            Exit Sub
        Catch Exc As Exception
            svc.Abort()
            WarningMessage(Exc.ToString)
            Exit Sub
        End Try

        dvManagerGost = New DataViewManager(dsGost)

        ' Only the first table of the returned DataSet is bound; colKONTO and colNAZIV read their
        ' values from it.
        dvGost = dvManagerGost.CreateDataView(dsGost.Tables(0))
        Me.GCC.DataSource = dvGost
    End Sub

    ''' <summary>
    ''' Reads account and name from the focused row of the focused view and passes Vrsta unchanged
    ''' to the service. An empty or null account clears the text and makes no call.
    ''' </summary>
    Private Sub PopulateFolio(ByVal Vrsta As Integer) '0=Samo mene, 1=Ista soba, 2=Ista grupa
        Dim KontoNAZIV As String = ""
        Dim KontoKONTO As String = ""

        Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
        KontoKONTO = NullToPrazno((view.GetRowCellValue(view.FocusedRowHandle, colKONTO)))
        KontoNAZIV = view.GetRowCellValue(view.FocusedRowHandle, colNAZIV)

        If KontoKONTO = "" Then
            Me.txtFolio.Text = ""
            Exit Sub
        End If

        Dim StrTmp1 As String = ""
        Dim svc As New CloudHotel.CloudHotelClient
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            StrTmp1 = svc.Folio_PopulateFolio(gFirmaGUID, gHotel_ObjekatID, Vrsta, KontoKONTO, KontoNAZIV)
            svc.Close()
        Catch WebExc As Net.WebException
            svc.Abort()
            GlobalServiceMessage("FolioForm-PopulateFolio", WebExc.ToString)
            Exit Sub
        Catch Exc As Exception
            svc.Abort()
            WarningMessage(Exc.ToString)
            Exit Sub
        End Try
        ' Reached only when the call succeeds; after a failure the previously shown folio text
        ' stays.
        Me.txtFolio.Text = StrTmp1

    End Sub

    ''' <summary>
    ''' Builds a two-row lookup whose IDs 0 and 1 are handled in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", System.Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", System.Type.GetType("System.String"))

        Dim dr As DataRow = dt.NewRow()
        dr("ID") = 0
        dr("Naziv") = LR(61, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow()
        dr("ID") = 1
        dr("Naziv") = LR(62, -1)
        dt.Rows.Add(dr)

        Me.cboOpcije.Properties.DataSource = dt
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"

        Dim col0 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(col0)
    End Sub

    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If IsLoading = True Then Exit Sub

        Dim Tmp0 As Object = Me.cboOpcije.EditValue
        If Tmp0 IsNot Nothing Then
            ' The Int16 ID is compared as text, so "0" saves the layout and settings and "1"
            ' deletes the layout.
            Select Case Tmp0.ToString
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
            End Select
            ' Clearing the value lets the same option be picked again; the change event this fires
            ' does nothing, because Tmp0 is then Nothing.
            Me.cboOpcije.EditValue = Nothing
        End If
    End Sub

    Private Sub LoadUserSettings()
        If File.Exists(putDoXML) Then
            ' ForceInitialize runs first so the grid's columns exist when the saved layout is
            ' applied.
            GCC.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            Try
                ' Settings are keyed "UserID|FormName|Setting", with Value1 and Value2 holding
                ' width and height or X and Y. Any missing key or bad value is swallowed, leaving
                ' the designer defaults.
                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes the grid layout and three settings under the same keys that LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        'Setings-Size
        Dim uSetSize As classUserSettings
        uSetSize = New classUserSettings(GetUser.UserID, Name.ToString)
        uSetSize.SettingName = "Size"
        uSetSize.Value1 = Me.ClientSize.Width
        uSetSize.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(uSetSize, GetUser.UserID & "|" & Name.ToString & "|Size")

        'Setings-Location
        Dim uSetLocation As classUserSettings
        uSetLocation = New classUserSettings(GetUser.UserID, Name.ToString)
        uSetLocation.SettingName = "Location"
        uSetLocation.Value1 = Me.Location.X
        uSetLocation.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(uSetLocation, GetUser.UserID & "|" & Name.ToString & "|Location")

        'Setings-Startup
        Dim uSetStartUp As classUserSettings
        uSetStartUp = New classUserSettings(GetUser.UserID, Name.ToString)
        uSetStartUp.SettingName = "StartUp"
        ' Zero read back into StartPosition is FormStartPosition.Manual, so the restored Location
        ' takes effect.
        uSetStartUp.Value1 = 0
        uSetStartUp.Value2 = 0
        GetUser.UserSettings.Save(uSetStartUp, GetUser.UserID & "|" & Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' Removes only the layout file and closes the form. The stored size and location entries
    ''' remain, but LoadUserSettings ignores them without the file. Nothing happens when no file
    ''' exists.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        If IsLoading = True Then Exit Sub

        ' Scope follows the radio buttons, falling to 2 when neither of the first two is checked.
        If rbSamoMene.Checked = True Then
            PopulateFolio(0)
        ElseIf rbIstaSoba.Checked = True Then
            PopulateFolio(1)
        Else
            PopulateFolio(2)
        End If
    End Sub

    Private Sub rbSamoMene_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSamoMene.CheckedChanged
        If IsLoading = True Then Exit Sub

        ' Unchecking the previous button also raises CheckedChanged, so each handler reacts only
        ' for the button that became checked, giving one fetch per switch.
        If rbSamoMene.Checked = True Then
            PopulateFolio(0)
        End If
    End Sub

    Private Sub rbIstaSoba_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIstaSoba.CheckedChanged
        If IsLoading = True Then Exit Sub

        If rbIstaSoba.Checked = True Then
            PopulateFolio(1)
        End If
    End Sub

    Private Sub rbIstaGrupa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIstaGrupa.CheckedChanged
        If IsLoading = True Then Exit Sub

        If rbIstaGrupa.Checked = True Then
            PopulateFolio(2)
        End If
    End Sub

    Private Sub Printaj()
        'VRH-STRANE
        Dim DokFirma As String = "Line.System - " & GetFirma.FirmaIme
        Dim IzvodRep As String

        'DNO-STRANE
        Dim Magacin As String = ""
        Dim LinkLine As String = My.Application.Info.Copyright
        ' DevExpress replaces this placeholder with the page number and page count when the
        ' document is built.
        Dim RedniBrojStrane As String = "[Page # of Pages #]"
        Dim VrijemeIkorisnik As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        Dim AktivanSifrarnik As String = ""
        Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
        AktivanSifrarnik = view.GetRowCellValue(view.FocusedRowHandle, colNAZIV)

        IzvodRep = Me.Text & " - " & AktivanSifrarnik
        If GetFirma.DatumNaDokumentima = True Then
            ' Appends the current date and time only when the company setting asks for dates on
            ' documents.
            VrijemeIkorisnik = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            VrijemeIkorisnik = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If


        Dim psHF As PageHeaderFooter = TryCast(RichTextBoxLink1.PageHeaderFooter, PageHeaderFooter)
        ' Clearing before AddRange keeps repeated prints from stacking old header and footer
        ' entries.
        psHF.Header.Content.Clear()
        psHF.Footer.Content.Clear()

        psHF.Header.Content.AddRange(New String() {DokFirma, IzvodRep, Magacin})
        psHF.Footer.Content.AddRange(New String() {LinkLine, RedniBrojStrane, VrijemeIkorisnik})

        RichTextBoxLink1.CreateDocument()
        RichTextBoxLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

End Class
