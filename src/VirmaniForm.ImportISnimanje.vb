' Code for the payment order (virman) form that turns a single option combo into a command menu
' and runs the chosen action against the rows ticked in the grid. Most actions first send the
' selected VI_VIRMANID values to classVirmani as a comma-separated list, and then call an export
' or edit routine. Account changes and the subsidy import call the CloudAlati web service with the
' auto-login credentials and the firm GUID, and reload the grid through PopulateGrid when they
' finish. Grid layout and window geometry are saved per user and form, and saving a single order
' writes the row through classVirmani.Snimi.
Imports LineWin
Imports LineWin.modPomocneFunkcije
Imports LineWin.modMain
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.ServiceModel
Imports LineWin.CloudAlati

Partial Public Class VirmaniForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Fills comboOpcije with 35 entries whose values run from 0 to 34 in the order added, so each
    ''' entry's index equals the Case number handled in comboOpcije_SelectedIndexChanged. The third
    ''' argument is the image index. A new entry must be appended at the end with the next number,
    ''' or the existing cases will run the wrong action.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim RibbonItem As DevExpress.XtraEditors.Controls.ImageComboBoxItem

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(61, -1), 0, 3)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(62, -1), 1, 4)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(138, -1), 2, 2) 'SET KOLONE
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(705, -1), 3, 0)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(1943, -1), 4, 2)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(153, -1) & " " & LR(129, -1), 5, 0)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Export (CSV)", 6, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Export (XML)", 7, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Export javni prihodi (XML)", 8, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(2583, -1), 9, 1) 'eBanking - Hypo Group Banka
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(2584, -1), 10, 1) 'eBanking - RBB
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Asa/Intesa v2", 11, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - TKDIS (Halcom)", 12, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Unicredit", 13, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eExport - Unicredit", 14, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Asa/Intesa v3", 15, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Unionbank", 16, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - SELRENEX", 17, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - ProCredit (Plaće/Plate)", 18, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Sparkasse/PBS", 19, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Export (CSV-BH)", 20, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(129, -1) & " " & "-" & " " & LR(261, -1), 21, 0) 'IZMJENA DATUMA VALUTE
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - ProCredit (PUZ)", 22, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Halcom (Checksum)", 23, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Promjena računa", 24, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ISO XML (PCB)", 25, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ISO XML (UNI)", 26, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - TKDIS (Ziraat)", 27, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Import-Subvencije", 28, 5)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ISO XML (RBB)", 29, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - MF Banka", 30, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ISO XML (20022)", 31, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Moja Banka", 32, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - TKDIS (Nova Banka)", 33, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

        RibbonItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("eBanking - Addiko (BL)", 34, 1)
        comboOpcije.Properties.Items.Add(RibbonItem)

    End Sub

    ''' <summary>
    ''' Treats the combo as a one-shot menu: it runs the action for the chosen index, then clears
    ''' the selection. Nothing runs while isLoading is set.
    ''' </summary>
    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged

        If Not isLoading Then
            Select Case comboOpcije.SelectedIndex
                Case 0
                    SaveUserSettings()
                Case 1
                    DeleteUserSettings()
                Case 2
                    'SET KOLONE
                    GView.ColumnsCustomization(New System.Drawing.Point(Me.GControl.Width + Me.Left, Me.Top + Me.GControl.Top + 300))
                Case 3
                    IzPlata()
                Case 4
                    KOPIRAJ()
                Case 5
                    'Virmani - dobavljaci (ovisno o odluci korisnika)
                    VirmaniDobavljaci()
                Case 6
                    ' The selected IDs must reach classVirmani before any export, because the
                    ' export routines are called without arguments and work from that registered
                    ' selection.
                    OsvjeziSelektovane()
                    EXPORT()
                Case 7
                    OsvjeziSelektovane()
                    ExportXML(False)
                Case 8
                    OsvjeziSelektovane()
                    ExportXML(True)
                Case 9
                    '*******************eBanking - Hypo eBanking (Plaće/Plate)
                    OsvjeziSelektovane()
                    ExportHypo(0)
                Case 10
                    '*******************eBanking - RBB eBanking (Plaće/Plate)
                    OsvjeziSelektovane()
                    ExportRBB()
                Case 11
                    '*******************eBanking - Intesa
                    OsvjeziSelektovane()
                    ExportINTESA()
                Case 12
                    '*******************eBanking - TKDIS (Platni promet)
                    OsvjeziSelektovane()
                    ExportTKDIS(0)
                Case 13
                    '*******************eBanking - Unicredit
                    OsvjeziSelektovane()
                    ExportUnicredit()
                Case 14
                    '*******************eBanking - Unicredit (eExport)
                    OsvjeziSelektovane()
                    ExportUni_Selraria()
                Case 15
                    '*******************eBanking - Asa/Intesa v3
                    OsvjeziSelektovane()
                    ExportSberbank()
                Case 16
                    '*******************eBanking - Unionbank
                    OsvjeziSelektovane()
                    ExportUnion()
                Case 17
                    '*******************eBanking - SELRENEX
                    OsvjeziSelektovane()
                    ExportSELRENEX()
                Case 18
                    '*******************eBanking - ProCredit (Plaće/Plate)
                    OsvjeziSelektovane()
                    ExportProCreditPlace()
                Case 19
                    '*******************eBanking - Sparkasse/PBS (Plaće/Plate)
                    OsvjeziSelektovane()
                    ExportSparkasse()
                Case 20
                    '*******************CSV_BA
                    OsvjeziSelektovane()
                    EXPOR_CSV_BA()
                Case 21
                    '*******************Izmjena datuma na virmanima
                    OsvjeziSelektovane()
                    Virmani_Datum()
                Case 22
                    '*******************eBanking - ProCredit (PUZ)
                    OsvjeziSelektovane()
                    ExportProCreditPUZ()
                Case 23
                    '*******************eBanking - Halcom Checksum (iz TKDIS-a)
                    OsvjeziSelektovane()
                    ExportTKDIS(1)
                Case 24
                    'Promjena racuna
                    Promjena_Racuna()
                Case 25
                    OsvjeziSelektovane()
                    Export_ISO_XML(0)
                Case 26
                    OsvjeziSelektovane()
                    Export_ISO_XML(1)
                Case 27
                    '******************* eBanking - TKDIS (Ziraat )
                    OsvjeziSelektovane()
                    ExportTKDIS(2)
                Case 28
                    Import_Excel_Subvencije()
                Case 29
                    OsvjeziSelektovane()
                    Export_ISO_XML(2)
                Case 30
                    OsvjeziSelektovane()
                    ExportMFBanka()
                Case 31
                    OsvjeziSelektovane()
                    Export_ISO_XML(3)
                Case 32
                    OsvjeziSelektovane()
                    ExportMojaBanka()
                Case 33
                    OsvjeziSelektovane()
                    ExportTKDIS(3)
                Case 34
                    OsvjeziSelektovane()
                    ExportHypo(1)
            End Select
            ' Setting SelectedIndex to -1 raises this event again, and isLoading stops that second
            ' pass from running an action. Clearing the combo also lets the user pick the same
            ' option again later.
            isLoading = True
            comboOpcije.SelectedIndex = -1
            isLoading = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the Excel import dialog as a modal window with its warehouse, document and header
    ''' context set to zero. Imported data comes back through Import_Excel_Novi_CallBack, and the
    ''' Using block disposes the dialog once it closes.
    ''' </summary>
    Private Sub Import_Excel_Subvencije()
        Using fRTUpitnaImportExcel As New RMUpitnaImportExcel
            fRTUpitnaImportExcel.mySkladiste = 0
            fRTUpitnaImportExcel.myVS = 0
            fRTUpitnaImportExcel.myZagID = 0
            fRTUpitnaImportExcel.CallBackExcel = New ExcelDelegat(AddressOf Import_Excel_Novi_CallBack)
            fRTUpitnaImportExcel.myKonvencija = "Za definiciju kolona kliknite na ?"
            fRTUpitnaImportExcel.myPosiljalac = "Virmani"

            fRTUpitnaImportExcel.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Runs only when the table has at least one row and more than one column. It stops with a
    ''' warning at the first of Racun, VrstaPrihoda or Iznos that is missing. A valid table goes to
    ''' the service inside a DataSet named ImportSubvencije.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(DT As DataTable, Nacin As String)

        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then
            If Not DT.Columns.Contains("Racun") Then
                MsgBox("Ne postoji kolona Racun", MsgBoxStyle.Exclamation, "UPOZORENJE")
                Exit Sub
            End If
            If Not DT.Columns.Contains("VrstaPrihoda") Then
                MsgBox("Ne postoji kolona VrstaPrihoda", MsgBoxStyle.Exclamation, "UPOZORENJE")
                Exit Sub
            End If
            If Not DT.Columns.Contains("Iznos") Then
                MsgBox("Ne postoji kolona Iznos", MsgBoxStyle.Exclamation, "UPOZORENJE")
                Exit Sub
            End If

            SetHourGlass(True)
            Dim ds As New DataSet("ImportSubvencije")
            ds.Tables.Add(DT)

            ' Each call builds a new service client with the user name and password for automatic
            ' login and the address that Get_BL_Service_URI returns for CloudAlati.
            Dim Klijent As New LineWin.CloudAlati.CloudAlatiClient
            Klijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            Klijent.ClientCredentials.UserName.Password = gAutoLoginPassword
            Klijent.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

            Dim sRet As String = String.Empty
            Try
                sRet = Klijent.Virmani_Import_Subvencije(gFirmaGUID, ds)
                Klijent.Close()
                ' An empty reply means success. Any other text is a report from the service and is
                ' shown in a notepad window. In both cases the grid is reloaded.
                If String.IsNullOrEmpty(sRet) Then
                    OKMessage("Gotovo!")
                Else
                    MyNotePad(sRet)
                End If
                selektiranO.ClearSelection()
                ' Clearing DataSource before PopulateGrid makes the grid bind to a freshly loaded
                ' table instead of the old one.
                GControl.DataSource = Nothing
                PopulateGrid()
            Catch ex As Exception
                SetHourGlass(False)
                ' Abort is used instead of Close because a client that threw during a call may be
                ' in a faulted state.
                Klijent.Abort()
                GlobalServiceMessage("ExcellCallBack_Artikli_ImportExcel_Novi", ex.ToString)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Asks for an XML file name and writes the bytes from classVirmani.Export_ISO_XML to it as
    ''' they are. bVrsta picks the format: 0 for PCB, 1 for UNI, 2 for RBB and 3 for 20022, as set
    ''' up in the combo handler. If the dialog is cancelled, no file is written.
    ''' </summary>
    Private Sub Export_ISO_XML(bVrsta As Integer)

        SFD.FilterIndex = 0
        SFD.DefaultExt = "xml"
        SFD.Filter = "XML Files (*.xml)|*.xml"

        If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim bytes As [Byte]() = classVirmani.Export_ISO_XML(bVrsta)
            System.IO.File.WriteAllBytes(SFD.FileName, bytes)
        End If

    End Sub

    Private Sub Promjena_Racuna()

        ' The dialog is shown without a modal loop, so the form stays usable. The new account
        ' comes back through PromjenaRacunaCallBack, and the second delegate argument is ignored
        ' there.
        Dim fDialog As New VirmaniPromjenaRacuna
        fDialog.myCallBack = New GenericSaveDelegat(AddressOf PromjenaRacunaCallBack)
        fDialog.Show()

    End Sub

    ''' <summary>
    ''' Ignores an account that is blank or only spaces, and warns when no rows are selected.
    ''' Otherwise it sends the account and the selected IDs to the service and reloads the grid only
    ''' if the service returns no message.
    ''' </summary>
    Private Sub PromjenaRacunaCallBack(Racun As String, isNewDummy As Boolean)

        Dim iBroj As Integer
        If NullToPrazno(Racun).Trim <> "" Then
            iBroj = selektiranO.SelectedCount

            If iBroj = 0 Then
                WarningMessage(LR(175, -1))
                Exit Sub
            End If

            Dim r As DataRow
            Dim sb As New Text.StringBuilder
            Dim sVirmani As String = "0"

            ' Column filters are removed before the selection is read, so any selected rows a
            ' filter had hidden are included in the list.
            GView.ClearColumnsFilter()

            ' Builds the ID list with commas only between values, so rows 12, 15 and 40 give
            ' "12,15,40".
            For i As Integer = 0 To selektiranO.SelectedCount - 1
                r = selektiranO.GetSelectedRow(i).Row
                If sb.Length = 0 Then
                    sb.Append(r("VI_VIRMANID"))
                Else
                    sb.Append("," & r("VI_VIRMANID"))
                End If
            Next
            sVirmani = sb.ToString

            Dim sRet As String = ""
            Dim Klijent As New LineWin.CloudAlati.CloudAlatiClient
            Klijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            Klijent.ClientCredentials.UserName.Password = gAutoLoginPassword
            Klijent.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
            Try

                sRet = Klijent.Virmani_UpdateRacun(gFirmaGUID, Racun, sVirmani)
                Klijent.Close()

                ' A non-empty reply is an error text from the service. The method returns without
                ' clearing the selection or reloading, so the user can try again with the same
                ' rows.
                If sRet <> "" Then
                    System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
                    WarningMessage(sRet)
                    Exit Sub
                End If

            Catch ex As Exception
                System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
                Klijent.Abort()
                GlobalServiceMessage("VirmaniForm-PromjenaRacunaCallBack", ex.ToString)
                Exit Sub
            End Try
            selektiranO.ClearSelection()
            PopulateGrid()
        End If

    End Sub

    ''' <summary>
    ''' Collects the selected IDs and hands them to VirmaniDatumForm as one comma-separated string.
    ''' An empty string means nothing is selected, so the user gets the standard warning instead of
    ''' the dialog.
    ''' </summary>
    Private Sub Virmani_Datum()
        Dim r As DataRow
        Dim sVirmani As String = ""

        For i As Integer = 0 To selektiranO.SelectedCount - 1
            r = selektiranO.GetSelectedRow(i).Row
            If sVirmani = "" Then
                sVirmani = r("VI_VIRMANID")
            Else
                sVirmani += "," & r("VI_VIRMANID")
            End If
        Next

        If sVirmani = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Using fDatum As New VirmaniDatumForm
            fDatum.myCallBack = New RefreshDelegat(AddressOf Virmani_Datum_CallBack)
            fDatum.myNizVirmana = sVirmani
            fDatum.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Called by the date dialog after it has stored its changes. It drops the old selection and
    ''' reloads the rows so the new dates show in the grid.
    ''' </summary>
    Private Sub Virmani_Datum_CallBack()
        selektiranO.ClearSelection()
        PopulateGrid()
    End Sub

    ''' <summary>
    ''' Window geometry is read only when the saved layout file exists. The setting keys have the
    ''' form UserID|FormName|Setting and match the ones written by SaveUserSettings.
    ''' </summary>
    Private Sub LoadUserSettings()

        If System.IO.File.Exists(putDoXML) Then
            ' The grid must be fully created before RestoreLayoutFromXml, or the saved column
            ' layout has no columns to apply to.
            Me.GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' If a setting is missing or cannot be converted, the exception is swallowed and the
            ' form keeps its designer size, position or start mode for every value not yet
            ' applied.
            Try
                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the
                ' Location restored two lines below is not overridden when the form is shown.
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Saves the grid layout to putDoXML and stores size, location and start mode as three separate
    ''' user settings, each holding two values.
    ''' </summary>
    Private Sub SaveUserSettings()
        Dim mySetting As classUserSettings

        Me.GView.SaveLayoutToXml(putDoXML)

        'postavke se snimaju po kljucu user|form|setting
        mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySetting.SettingName = "Size"
        mySetting.Value1 = Me.ClientSize.Width
        mySetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySetting.SettingName = "Location"
        mySetting.Value1 = Me.Location.X
        mySetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        mySetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySetting.SettingName = "StartUp"
        mySetting.Value1 = 0
        mySetting.Value2 = 0
        GetUser.UserSettings.Save(mySetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    ''' <summary>
    ''' Removes only the layout file and closes the form. The Size, Location and StartUp entries
    ''' stay stored, but LoadUserSettings skips them until a layout file exists again, so the next
    ''' opening uses the designer defaults.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtVI_OPCINA.GotFocus, txtVI_BPO.GotFocus, txtVI_RAC1.GotFocus, txtVI_RAC2.GotFocus, _
        txtVI_DO.GotFocus, txtVI_OD.GotFocus, txtVI_SVRHA.GotFocus, txtVI_DATUM.GotFocus, _
        txtVI_PNB.GotFocus, txtVI_BUORG.GotFocus, txtVI_VRSTAP.GotFocus, txtVI_VRSTAU.GotFocus, _
        txtVI_UPLATIO.GotFocus, txtVI_PRIM.GotFocus, txtVI_MJESTO.GotFocus

        ' sender is used late-bound here, which relies on each listed editor having a SelectAll
        ' method. Its text is selected as soon as the editor gets focus.
        sender.SelectAll()

    End Sub

    ''' <summary>
    ''' Copies the editor values into a DataRow and saves it through classVirmani.Snimi, which
    ''' returns the stored ID or 0 on failure. A new row is added to the grid's table only after the
    ''' save succeeds, so a failed insert leaves the table unchanged.
    ''' </summary>
    Private Sub Snimi()
        Dim r As DataRow

        If Me.isNew Then
            r = DirectCast(GControl.DataSource, DataTable).NewRow
        Else
            r = GView.GetDataRow(GView.FocusedRowHandle)
            ' Accepting the existing row first makes its current values the baseline, so
            ' RejectChanges after a failed save restores exactly what was there before this edit.
            r.AcceptChanges()
        End If

        If cboTipVirmana.SelectedIndex = -1 Then
            cboTipVirmana.SelectedIndex = 3 'obicni virmani - linije
        End If

        r("VI_VIRMANID") = myID
        r("VI_UPLATIO") = txtVI_UPLATIO.Text
        r("VI_SVRHA") = txtVI_SVRHA.Text
        r("VI_PRIM") = txtVI_PRIM.Text
        r("VI_MJESTO") = txtVI_MJESTO.Text
        ' An empty date editor is stored as DBNull, not as a default date. VI_OD and VI_DO below
        ' are handled the same way.
        If txtVI_DATUM.EditValue = Nothing Then
            r("VI_DATUM") = System.DBNull.Value
        Else
            r("VI_DATUM") = txtVI_DATUM.EditValue
        End If
        r("VI_RAC1") = txtVI_RAC1.Text
        r("VI_RAC2") = txtVI_RAC2.Text
        r("VI_KM") = CDec(ceVI_KM.EditValue)
        r("VI_HITNO") = txtVI_HITNO.Text
        r("VI_BPO") = txtVI_BPO.Text
        r("VI_VRSTAU") = txtVI_VRSTAU.Text
        r("VI_VRSTAP") = txtVI_VRSTAP.Text
        r("VI_OPCINA") = txtVI_OPCINA.Text
        r("VI_BUORG") = txtVI_BUORG.Text
        r("VI_PNB") = txtVI_PNB.Text
        ' Every saved order is marked as selected.
        r("VI_SELECT") = BitUBoolean(1)

        If txtVI_OD.EditValue = Nothing Then
            r("VI_OD") = System.DBNull.Value
        Else
            r("VI_OD") = txtVI_OD.EditValue
        End If
        If txtVI_DO.EditValue = Nothing Then
            r("VI_DO") = System.DBNull.Value
        Else
            r("VI_DO") = txtVI_DO.EditValue
        End If
        ' The combo index is stored as the type code. Indexes 0, 1 and 2 map to fixed captions,
        ' and any higher index uses caption 283 followed by the index minus 2, so index 3, the
        ' default set above, gives the caption with the suffix 1.
        r("VI_TIPVIRMANA") = cboTipVirmana.SelectedIndex
        If cboTipVirmana.SelectedIndex = 0 Then
            r("VI_TIP") = LR(153, -1)  'Obicni virmani-manje
        ElseIf cboTipVirmana.SelectedIndex = 1 Then
            r("VI_TIP") = LR(91, -1) 'preko broja 91|Avansni više
        ElseIf cboTipVirmana.SelectedIndex = 2 Then
            r("VI_TIP") = LR(523, -1) 'Ino virmani više
        Else
            r("VI_TIP") = LR(283, -1) & (cboTipVirmana.SelectedIndex - 2).ToString 'Domaci virman definisan preko cboTipVirmana.SelectedIndex
        End If

        Dim _noviID As Integer = 0
        _noviID = classVirmani.Snimi(isNew, r)

        If _noviID <> 0 Then 'ako je zapis uspjesno azuriran na SQL serveru...
            r("VI_VIRMANID") = _noviID
            If isNew Then
                DirectCast(GControl.DataSource, DataTable).Rows.Add(r)
            Else
                r.AcceptChanges()
            End If
        Else
            ' On failure the cursor goes back to the payer field so the user can correct the
            ' entry. The row stays in edit mode.
            txtVI_UPLATIO.SelectAll()
            txtVI_UPLATIO.Focus()
            If Not isNew Then r.RejectChanges()
            Exit Sub
        End If
        ' A new row is found by the ID the service returned. An edited row is selected and focused
        ' again using the myRowIndex it already had.
        If isNew Then myRowIndex = GView.LocateByValue(0, colVI_VIRMANID, _noviID)
        GView.SelectRow(myRowIndex)
        GView.FocusedRowHandle = myRowIndex

        Sviraj("STAVKA")
        Me.LockBasicWindow(False)
        Me.ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Clicking the payer label fills in the firm's name, address and phone, separated by commas,
    ''' together with its town. This happens only when the payer field is empty, so typed text is
    ''' never overwritten.
    ''' </summary>
    Private Sub lblVI_UPLATIO_Click(sender As Object, e As EventArgs) Handles lblVI_UPLATIO.Click

        If String.IsNullOrEmpty(txtVI_UPLATIO.Text) Then
            txtVI_UPLATIO.Text = GetFirma.FirmaIme & "," & GetFirma.Adresa & "," & GetFirma.Tel
            txtVI_MJESTO.Text = GetFirma.GradIme
            ' The salary account goes into the payer account field only when that field has no text.
            If String.IsNullOrEmpty(txtVI_RAC1.Text) Then txtVI_RAC1.Text = GetFirma.RacunPlate
        End If
    End Sub

    ''' <summary>
    ''' Sends the IDs of all selected rows to classVirmani as one comma-separated string, for
    ''' example "3,7". With no selection an empty string is sent.
    ''' </summary>
    Private Sub OsvjeziSelektovane()
        Dim r As DataRow
        Dim sb As New Text.StringBuilder

        For i As Integer = 0 To selektiranO.SelectedCount - 1
            r = selektiranO.GetSelectedRow(i).Row
            If sb.Length = 0 Then
                sb.Append(r("VI_VIRMANID"))
            Else
                sb.Append("," & r("VI_VIRMANID"))
            End If

        Next
        classVirmani.OsvjeziSelektovane(sb.ToString)

    End Sub

End Class

