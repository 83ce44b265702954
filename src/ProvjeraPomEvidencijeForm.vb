' Fetches a consolidated dataset from the CloudRMServisi2 service for one header ID and shows its
' first table in a grid, with column captions taken from LR calls. The constructor restores a
' saved grid layout and window geometry before Load runs. Load then sets captions, fills the grid
' and builds the options combo while isLoading is set. Picking an option saves or deletes the
' per-user layout or resizes the form, and the combo is then cleared.
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Environment
Imports System.ServiceModel


Public Class ProvjeraPomEvidencijeForm

    ''' <summary>
    ''' Header ID sent to the service; PopulateGrid runs during Load, so it must be set before the
    ''' form is shown.
    ''' </summary>
    Friend myZagID As Integer
    ''' <summary>
    ''' Grid layout file in the user's Documents folder, shared by LoadUserSettings,
    ''' SaveUserSettings and DeleteUserSettings.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ProvPomEvid_GV.xml"
    ''' <summary>
    ''' Suppresses cboOpcije_EditValueChanged while Load is still filling the controls.
    ''' </summary>
    Private isLoading As Boolean = False

    Private Sub ProvjeraPomEvidencijeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateGrid()
        PopulateComboOpcije()
        isLoading = False
    End Sub

    Sub New()
        InitializeComponent()
        ' Default width is set before LoadUserSettings, so a saved ClientSize, when present,
        ' overrides it.
        Width = My.Computer.Screen.WorkingArea.Width - 40
        LoadUserSettings()
    End Sub

    Private Sub Resursi()

        Text = LR(2043) 'Provjera po zaglavljima

        GView.ViewCaption = "Pomoćna evidencija"

        colRMS_SIFRA.Caption = LR(181) 'RMS Šifra
        colART_NAZIV.Caption = LR(1118) 'Artikl naziv
        colART_JM.Caption = LR(338) 'JM
        colRMS_ULAZ.Caption = LR(1309) 'ULAZ
        colRMS_IZLAZ.Caption = LR(1310) 'Izlaz
        colSB_ULAZ.Caption = LR(1309) & " SB" 'Ulaz SB
        colSB_IZLAZ.Caption = LR(1310) & " SB" 'Izlaz SB
        colLOK_ULAZ.Caption = LR(1309) & " LOK" 'Ulaz LOK
        colLOK_IZLAZ.Caption = LR(1310) & " LOK" 'Izlaz LOK
        colUCD_ULAZ.Caption = LR(1309) & " UCD" 'Ulaz UCD
        colUCD_IZLAZ.Caption = LR(1310) & " UCD" 'Izlaz UCD
        colROK_ULAZ.Caption = LR(1309) & " ROK" 'rok ulaz
        colROK_IZLAZ.Caption = LR(1310) & " ROK" 'rok izlaz

    End Sub

    Private Sub PopulateGrid()

        Dim ds As New DataSet
        Dim success As Boolean = False
        Dim client As New CloudRMServisi2.CloudRMServisi2Client

        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The configured endpoint is replaced with the address returned for this service name.
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Try
            ' If the call throws, ds stays the empty DataSet created above, so the grid is left
            ' unbound.
            ds = client.KonsolidacijaPomocneEvidencije(gFirmaGUID, myZagID)
            client.Close()
            success = True
        Catch ex As Exception
            GlobalServiceMessage("ProvjeraPomEvidencijeForm-PopulateGrid", ex.ToString)
        Finally
            ' A failed channel is aborted instead of closed, because Close on a faulted WCF
            ' channel throws again.
            If success = False Then
                client.Abort()
            End If
        End Try

        ' Only the first returned table is shown; any further tables are ignored.
        If ds.Tables.Count > 0 Then
            GCC.DataSource = ds.Tables(0)
        End If

    End Sub

    Private Sub PopulateComboOpcije()

        Dim tmpTable As New DataTable("Opcije")
        ' IDs 0 to 2 are matched as the strings "0" to "2" in cboOpcije_EditValueChanged.
        tmpTable.Columns.Add("ID", Type.GetType("System.Int16"))
        tmpTable.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim tmpNewRow As DataRow

        tmpNewRow = tmpTable.NewRow
        tmpNewRow.Item("ID") = 0
        tmpNewRow.Item("Naziv") = LR(61) 'Spremi postavke
        tmpTable.Rows.Add(tmpNewRow)

        tmpNewRow = tmpTable.NewRow
        tmpNewRow.Item("ID") = 1
        tmpNewRow.Item("Naziv") = LR(62) 'Obriši postavke
        tmpTable.Rows.Add(tmpNewRow)

        tmpNewRow = tmpTable.NewRow
        tmpNewRow.Item("ID") = 2
        tmpNewRow.Item("Naziv") = LR(3233) 'Auto Size forma
        tmpTable.Rows.Add(tmpNewRow)

        cboOpcije.Properties.DataSource = tmpTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        ' Only the Naziv column appears in the drop-down list.
        Dim col4 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col4)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        If isLoading = True Then Exit Sub

        Dim xtmpValue As Object = cboOpcije.EditValue
        If xtmpValue Is Nothing Then Exit Sub
        Dim xTmpOpcija As String = xtmpValue.ToString

        Select Case xTmpOpcija

            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                AutoSizeForme()

        End Select

        ' Clearing the value raises this handler again, which stops at the Nothing check, and lets
        ' the same option be picked again later.
        cboOpcije.EditValue = Nothing

    End Sub

    Private Sub AutoSizeForme()

        ' With the ribbon expanded, another 100 px is taken off the height; for a 1040 px working
        ' area this gives 840 instead of 940.
        If fmain.RibonAplikacije.Minimized = False Then
            Me.Width = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - 100 - 100
            Me.Location = New Drawing.Point(20, 10)
        Else
            Me.Width = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - 100
            Me.Location = New Drawing.Point(20, 10)
        End If

    End Sub

    Private Sub LoadUserSettings()

        ' Geometry is read only when the layout file exists. A missing entry or non-numeric value
        ' throws, which is swallowed, so later settings in the block are skipped.
        If File.Exists(putDoXML) Then
            ' Columns must exist before RestoreLayoutFromXml can apply the saved layout to them.
            GCC.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' The stored StartUp value is 0, which is FormStartPosition.Manual, so the
                ' Location set below is honored.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub SaveUserSettings()

        ' Active filters are cleared before saving, so they are not written to the layout file.
        ' They are also cleared from the visible grid.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)

        Dim userSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "Size"
        userSetting.Value1 = CStr(Me.ClientSize.Width)
        userSetting.Value2 = CStr(Me.ClientSize.Height)
        ' Keys use the form "UserID|FormName|Setting", matching the keys that LoadUserSettings
        ' reads.
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        userSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "Location"
        userSetting.Value1 = CStr(Me.Location.X)
        userSetting.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        userSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        userSetting.SettingName = "StartUp"
        userSetting.Value1 = CStr(0)
        userSetting.Value2 = CStr(0)
        GetUser.UserSettings.Save(userSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    Private Sub DeleteUserSettings()

        ' Only the layout file is removed. The saved size and location stay stored but are
        ' ignored, because LoadUserSettings reads them only when this file exists. The form closes
        ' only if a file was deleted.
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub

End Class
