' Shows a grid of stock document lines with their expiry data, loaded from the CloudRMServisi3 WCF
' service, and lets the user change the code of one line. Load sets the captions, builds the
' option and year combos, then fills the grid with the default listing while isLoading keeps the
' change handlers quiet. The options lookup works as a one-shot command menu: it saves or deletes
' the layout, syncs dates, or switches between the default listing and the year-filtered MaleSifre
' listing. Editing opens FEFO3PregledArtikla modally and hands it _LocalFefo3CallBack, which sends
' the new code with the row ID held in StaID and then updates the focused row locally. Grid layout
' and window placement persist in an XML file under My Documents plus per-user settings.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports LineWin.CloudRMServisi3

Public Class KnjigaRokovaFEFO3
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts True because LoadUserSettings runs in the constructor and setting
    ''' cboGodina.SelectedIndex during Load raises events. The handlers check this flag so that no
    ''' service call starts before Load finishes.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' The presence of this file decides whether any saved layout or position is restored. Deleting
    ''' it resets the form to its designer layout the next time it opens.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_KnjigaRokovaFEFO3.xml"
    ''' <summary>
    ''' Izmjeni sets this from the focused row before it opens the dialog. _LocalFefo3CallBack then
    ''' reads it to tell the service which line to update.
    ''' </summary>
    Dim StaID As Integer = 0

    Public Sub New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Call LoadUserSettings()


    End Sub
    Private Sub KnjigaRokovaFEFO3_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Call Resursi()
        Call PopulateComboOpcije()
        Call PopulateCboGodine()
        Call PopulateGrid()
        ' The default listing has no year filter, so the year combo stays hidden until option 3 is
        ' chosen.
        cboGodina.Visible = False
        isLoading = False
    End Sub
    Private Sub Resursi()
        Me.Text = LR(3064, -1)
        cmdModify.Text = LR(158, 0)
        cmdPrint.Text = LR(160, 0)
        colRMZ_VD.Caption = LR(938, -1)
        colRMZ_DOK.Caption = LR(451, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_PARTNER.Caption = LR(452, -1)
        colRMS_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(336, -1)
        colART_JM.Caption = LR(1073, -1)
        colRMS_ULAZ.Caption = LR(209, -1)
        colRMS_IZLAZ.Caption = LR(56, -1)
        colSTANJE.Caption = LR(921, -1)
        colRMS_ROK.Caption = LR(1663, -1)
        colRMZ_SKLADISTE.Caption = LR(1040, -1)
        colRMS_DODATNIOPIS.Caption = "Lot"
    End Sub

    ''' <summary>
    ''' Creates a new client for each call. If the service returns an error string or throws, the
    ''' method returns early and the grid keeps whatever data it showed before.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim clsDS As New DataSet
        Dim myClientService3 As New LineWin.CloudRMServisi3.CloudRMServisi3Client
        With myClientService3.ClientCredentials
            .UserName.UserName = gAutoLoginKorisnik
            .UserName.Password = gAutoLoginPassword
        End With
        myClientService3.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim GlobalErrString As String = ""

        Try
            clsDS = myClientService3.FEFO3_KnjigaRokova_PopulateGrid(gFirmaGUID, gLanguage, GlobalErrString)
            myClientService3.Close()

            If GlobalErrString <> "" Then
                Call WarningMessage(GlobalErrString)
                Exit Sub
            End If
        Catch ex As Exception
            ' A faulted WCF channel cannot be closed normally, so Abort releases it.
            myClientService3.Abort()
            GlobalServiceMessage("KnjigaRokovaFEFO3", ex.ToString)
            Exit Sub
        End Try

        ' The grid is bound to a copy of the first table, so the DataSet can be disposed right
        ' after.
        GControl.DataSource = clsDS.Tables(0).Copy
        clsDS.Dispose()
    End Sub
    Private Sub PopulateGrid_MaleSifre()
        Dim clsDS As New DataSet
        Dim myClientService3 As New LineWin.CloudRMServisi3.CloudRMServisi3Client
        With myClientService3.ClientCredentials
            .UserName.UserName = gAutoLoginKorisnik
            .UserName.Password = gAutoLoginPassword
        End With
        myClientService3.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim GlobalErrString As String = ""

        Try
            ' The year is the combo index plus 2010; for example, index 14 sends 2024. This must
            ' match how PopulateCboGodine selects the current year.
            clsDS = myClientService3.FEFO3_KnjigaRokova_PopulateGrid_MaleSifre(gFirmaGUID, gLanguage, cboGodina.SelectedIndex + 2010, GlobalErrString)
            myClientService3.Close()

            If GlobalErrString <> "" Then
                Call WarningMessage(GlobalErrString)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("KnjigaRokovaFEFO3", ex.ToString)
            Exit Sub
        End Try

        GControl.DataSource = clsDS.Tables(0).Copy
        clsDS.Dispose()
    End Sub
    Private Sub PopulateCboGodine()
        Dim tDay As Integer = Year(Now)
        cboGodina.Properties.Items.Clear()

        For Each myItem As Integer In nizGodina
            cboGodina.Properties.Items.Add(myItem)
        Next
        ' Selects the current year by the same offset; for example, in 2025 this is index 15. The
        ' change event this raises is skipped while isLoading is True.
        cboGodina.SelectedIndex = tDay - 2010
    End Sub
    Private Sub cboGodina_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboGodina.SelectedIndexChanged
        If isLoading Then Exit Sub
        Call PopulateGrid_MaleSifre()
    End Sub
    ''' <summary>
    ''' The IDs 0–4 are the cases in cboOpcije_EditValueChanged, so changing an ID here means
    ''' changing the Select Case as well.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dr As DataRow

        dr = dt.NewRow
        dr("ID") = 0
        dr("Naziv") = LR(61, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ID") = 1
        dr("Naziv") = LR(62, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ID") = 2
        dr("Naziv") = "Sync Datume..."
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ID") = 3
        dr("Naziv") = "Stanje Male Šifre"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ID") = 4
        dr("Naziv") = "Stanje Velike Šifre"
        dt.Rows.Add(dr)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col1)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim provjera1 As Object
        provjera1 = cboOpcije.EditValue
        If provjera1 Is Nothing Then Exit Sub
        ' EditValue holds the Int16 ID column, so it is compared through its string form.
        Select Case provjera1.ToString
            Case "0"
                Call SaveUserSettings()
            Case "1"
                Call DeleteUserSettings()
            Case "2"
                Call SyncDatume()
            Case "3"
                ' Reloads for the year currently shown in cboGodina, then shows the combo so the
                ' user can pick another year.
                Call PopulateGrid_MaleSifre()
                cboGodina.Visible = True
            Case "4"
                Call PopulateGrid()
                cboGodina.Visible = False
            Case Else
        End Select
        ' Clearing the value lets the same option fire again next time. The change event this
        ' raises exits at the Nothing check.
        cboOpcije.EditValue = Nothing
    End Sub
    Private Sub SyncDatume()
        Dim myClientService3 As New LineWin.CloudRMServisi3.CloudRMServisi3Client
        With myClientService3.ClientCredentials
            .UserName.UserName = gAutoLoginKorisnik
            .UserName.Password = gAutoLoginPassword
        End With
        myClientService3.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Dim GlobalErrString As String = ""

        Try
            ' This service call returns its error text directly instead of through a ByRef
            ' argument. On success the default listing is reloaded.
            GlobalErrString = myClientService3.FEFO3_Sync_Rokova(gFirmaGUID)
            myClientService3.Close()

            If GlobalErrString <> "" Then
                Call WarningMessage(GlobalErrString)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("KnjigaRokovaFEFO3-SyncDatume", ex.ToString)
            Exit Sub
        End Try

        Call PopulateGrid()
    End Sub

    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            ' The grid's columns must exist before a saved layout can be applied to them.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            'position
            Try
                ' Keys are built as "UserID|FormName|SettingName". A missing or bad entry throws,
                ' and the catch leaves the designer defaults in place.
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub SaveUserSettings()
        With GView
            ' Clears filters first so that a saved layout never reopens with a filter active.
            .ClearColumnsFilter()
        End With
        GView.SaveLayoutToXml(putDoXML)
        'Position
        Dim MySetting As New classUserSettings(GetUser.UserID, Name.ToString)
        With MySetting
            .SettingName = "Size"
            .Value1 = Me.ClientSize.Width
            .Value2 = Me.ClientSize.Height
        End With
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Name.ToString & "|" & "Size")

        MySetting = New classUserSettings(GetUser.UserID, Name.ToString)
        With MySetting
            .SettingName = "Location"
            .Value1 = Me.Location.X
            .Value2 = Me.Location.Y
        End With
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Name.ToString & "|" & "Location")

        MySetting = New classUserSettings(GetUser.UserID, Name.ToString)
        With MySetting
            .SettingName = "StartUp"
            ' 0 is FormStartPosition.Manual, which makes the saved Location apply when the form
            ' reloads.
            .Value1 = 0
            .Value2 = 0
        End With
        GetUser.UserSettings.Save(MySetting, GetUser.UserID & "|" & Name.ToString & "|" & "StartUp")
    End Sub
    Private Sub DeleteUserSettings()
        ' When no layout file exists nothing happens. Otherwise the file is removed and the form
        ' closes, so the reset shows on the next open.
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Call Me.Close()
        End If
    End Sub
    Private Sub cmdModify_Click(sender As Object, e As EventArgs) Handles cmdModify.Click
        Call Izmjeni()
    End Sub
    Private Sub Izmjeni()
        Dim tmpDecimal As Decimal
        ' Only real data rows pass this check; negative handles such as group rows are skipped.
        If GView.FocusedRowHandle >= 0 Then
            StaID = GView.GetFocusedRowCellValue(colRMS_ID)
            Dim gtin As String = GView.GetFocusedRowCellValue(colRMS_SIFRA)
            ' An 11-character code is cut to its first 5 characters (for example, "12345678901"
            ' becomes "12345"). Codes of any other length are passed unchanged.
            If gtin.Length = 11 Then gtin = gtin.Substring(0, 5)
            Dim gSkladID As Integer = GView.GetFocusedRowCellValue(colSkladID)

            ' The quantity comes from the incoming column, or from the outgoing column when the
            ' incoming value is zero.
            tmpDecimal = GView.GetFocusedRowCellValue(colRMS_ULAZ)
            If tmpDecimal = 0 Then
                tmpDecimal = GView.GetFocusedRowCellValue(colRMS_IZLAZ)
            End If
            Dim frmFEFO3PA As New FEFO3PregledArtikla
            frmFEFO3PA.mySifra = gtin
            frmFEFO3PA.mySklad = gSkladID
            frmFEFO3PA.myKol = tmpDecimal
            frmFEFO3PA.myCallBack = New Fefo3SaveDelegat(AddressOf _LocalFefo3CallBack)
            frmFEFO3PA.Owner = Me
            ' The modal dialog keeps the user on this row, so StaID and the focused row still
            ' match when the callback runs.
            frmFEFO3PA.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' An empty Sifra saves nothing. Otherwise the new code is sent for the line in StaID, and the
    ''' grid is touched only after the service reports no error.
    ''' </summary>
    Private Sub _LocalFefo3CallBack(Sifra As String, BarKod As String, Lot As String, isNew As Boolean)
        Dim myMessage As String = ""

        If Sifra <> "" Then
            Dim Client As New LineWin.CloudRMServisi3.CloudRMServisi3Client
            With Client.ClientCredentials
                .UserName.UserName = gAutoLoginKorisnik
                .UserName.Password = gAutoLoginPassword
            End With
            Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
            Try
                myMessage = Client.FEFO3_UpdateStavka(gFirmaGUID, Sifra, StaID)
                Client.Close()
                If myMessage <> "" Then
                    WarningMessage(myMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                GlobalServiceMessage("KnjigaRokovaFEFO3", ex.ToString)
                Exit Sub
            End Try

            ' Updates the focused row in place instead of reloading. The expiry column is derived
            ' from the new code by clsFEFO3.GetDateFromStringAsFormatString.
            GView.SetFocusedRowCellValue(colRMS_SIFRA, Sifra)
            GView.SetFocusedRowCellValue(colRMS_ROK, clsFEFO3.GetDateFromStringAsFormatString(Sifra))
            GView.RefreshData()

        End If


    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            ' Enter opens the same editor as the Modify button and a double-click.
            Case Keys.Return
                'Prelaz u PopupForm-u
                Izmjeni()

            Case Else
                'do nothing

        End Select
    End Sub

    Private Sub GControl_DoubleClick(sender As Object, e As EventArgs) Handles GControl.DoubleClick
        ' Converts the mouse position to grid coordinates and hit-tests it, so double-clicks on
        ' headers or empty space do not open the editor.
        Dim CI As GridHitInfo = GView.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If CI.RowHandle >= 0 Then
            Dim r As DataRow = (TryCast(GView.GetDataRow(CI.RowHandle), DataRow))
            If r Is Nothing Then Exit Sub
            Izmjeni()
        End If
    End Sub
    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Dim myString1 As String = "Nordvik EDI - " & GetFirma.FirmaIme
        Dim myString2 As String = Me.Text
        Dim myString3 As String = ""
        Dim myString4 As String = My.Application.Info.Copyright
        Dim myString5 As String = "[Page # of Pages #]"
        Dim myString6 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The current date and time are added to the footer only when the firm's
        ' DatumNaDokumentima setting is on.
        If GetFirma.DatumNaDokumentima Then
            myString6 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myString6 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim phf As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Clearing first keeps repeated prints from piling up header and footer entries.
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Header.Content.AddRange(New String() {myString1, myString2, myString3})
        phf.Footer.Content.AddRange(New String() {myString4, myString5, myString6})

        ' Rebuilds the document so the preview reflects the grid's current rows, sorting and
        ' layout.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

End Class
