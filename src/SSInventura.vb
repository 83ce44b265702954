' Manages an inventory made of headers (document, date, note) and their items (code, name, status,
' note, unit, write-off) on one form, reading and changing all data through remote WCF clients
' that authenticate with the global auto-login user. A year lookup filters the header grid, and
' the focused header drives the item grid. All create, edit, delete, import and helper-document
' actions run only when the lookup holds the synthetic "Dnevnik" entry. Header and item editing
' happen in separate non-modal forms that report back through ZagCallBack and StaCallBack. The
' myLoading flag keeps grid and lookup events from reloading data while code is rebinding them,
' and grid layouts plus window bounds are saved per user.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Public Class SSInventura
    ''' <summary>
    ''' Set while the form loads and while the year changes. FocusedRowChanged and
    ''' cboGodina_EditValueChanged return at once while it is True, so rebinding a grid or setting
    ''' the lookup value in code does not start extra service calls.
    ''' </summary>
    Dim myLoading As Boolean = True
    ''' <summary>
    ''' Layout file for the header grid. LoadUserSettings restores from it, SaveUserSettings writes
    ''' it, and DeleteUserSettings removes it.
    ''' </summary>
    Dim putDoXMLFaz As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_SSInventura_Zag_GV.xml"
    ''' <summary>
    ''' Layout file for the item grid. LoadUserSettings restores it only when the header layout file
    ''' also exists.
    ''' </summary>
    Dim putDoXMLFas As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_SSInventura_Sta_GV.xml"

#Region " Inicijalizacija "

    ''' <summary>
    ''' The order matters. The lookup must be filled and set to "Dnevnik" before the headers load,
    ''' because PopulateGRIDZag reads its value. The headers must load before the items, because
    ''' PopulateGRIDSta takes the focused header's IZ_ID.
    ''' </summary>
    Private Sub SSInventura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myLoading = True
        Resursi()
        PopulateCboGodina()
        PopulateGRIDZag()
        PopulateGRIDSta()
        myLoading = False
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()
    End Sub

    Private Sub Resursi()
        ' Every caption comes from LR resource lookups. The trailing comments give the text in the
        ' source language.
        Me.Text = LR(102, -1) & " - " & LR(1354, -1) 'STALNA INVENTURA

        Me.btnNovoZaglavlje.Text = LR(2335, 5) 'NOVO ZAGLAVLJE 
        Me.btnIzmjeniZaglavlje.Text = LR(2353, 9) 'IZMJENI ZAGLAVLJE 
        Me.btnNovaStavka.Text = LR(430, 5) 'NOVA STAVKA
        Me.btnIzmjeniStavku.Text = LR(2377, 9) 'IZMJENI STAVKU
        Me.btnPrint.Text = LR(160, 0) 'Štampa
        Me.btnServisi.Text = LR(214, 0) 'Alati
        Me.btnIzlaz.Text = LR(56, 0) 'Izlaz
        Me.btnKnjizi.Text = LR(457, 0)

        Me.colIZ_DOK.Caption = LR(369, -1)
        Me.colIZ_DATDOK.Caption = LR(261, -1)
        Me.colIZ_NAPOMENA.Caption = LR(290, -1)

        Me.colIS_SIFRA.Caption = LR(181, -1)
        Me.colSS_NAZIV.Caption = LR(1118, -1)
        Me.colIS_STATUS.Caption = LR(462, -1)
        Me.colSTATUS.Caption = LR(462, -1)
        Me.colIS_NAPOMENA.Caption = LR(290, -1)
        Me.colIS_OBRJED.Caption = LR(934, -1)
        Me.colIS_RASHOD.Caption = LR(882, -1)
        Me.colRASHOD.Caption = LR(882, -1)

        Me.btn_SnimiIzgled.Caption = LR(61, 0) 'snimi izgled
        Me.btnUcitajOsnovni.Caption = LR(62, 0) 'ucitaj osnovni 

        Me.btnIzPomDok.Caption = LR(2931, -1) 'Iz pomocnog dokumenta INV
    End Sub

#End Region

#Region " Populate "


    ''' <summary>
    ''' Fills the year lookup from the service and adds a "Dnevnik" entry at the top. This entry
    ''' becomes the default value and is the only value under which the editing handlers act.
    ''' </summary>
    Private Sub PopulateCboGodina()

        Dim DT As DataTable
        Dim Ws As New CloudGK.CloudGKClient
        Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim FullJWT As String = String.Empty
        Dim myKORSIF As String = String.Empty

        myKORSIF = String.Empty
        ' The token sent to the service is myKORSIF followed by the result of EncryptString.
        ' myKORSIF is cleared just before the call.
        FullJWT = EncryptString(LR(1004, -1), myKORSIF)
        FullJWT = myKORSIF & FullJWT

        ' If the service call fails, the error is shown and the method returns before the lookup
        ' is bound or given a value.
        Try
            DT = Ws.PopulateCBOGodinaSSInventura(gFirmaGUID, FullJWT).Tables(0)
            Ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SSInventura-PopulateCboGodina", ex.ToString)
            Exit Sub
        End Try

        ' The synthetic row uses the same DD/Naziv columns as the service rows, so it appears as
        ' an ordinary choice, always in position 0.
        Dim NewRow As DataRow = DT.NewRow
        NewRow("DD") = "Dnevnik"
        NewRow("Naziv") = LR(2098, -1)
        DT.Rows.InsertAt(NewRow, 0)

        ' A copy is bound so that the fetched table can be disposed at the end of the method.
        Me.cboGodina.Properties.DataSource = DT.Copy
        Me.cboGodina.Properties.ValueMember = "DD"
        Me.cboGodina.Properties.DisplayMember = "Naziv"
        ' Adds a display column on each call. The method runs only from Load, so the column is
        ' added once.
        Dim LookcboGodina_0 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
        Me.cboGodina.Properties.Columns.Add(LookcboGodina_0)
        Me.cboGodina.EditValue = "Dnevnik"

        DT.Dispose()
    End Sub

    Private Sub PopulateGRIDZag()

        Dim DT As DataTable
        Dim Ws As New CloudGK.CloudGKClient
        Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        ' GC_ID is a String. Choosing "Dnevnik" sends "0" to the service; any other choice sends
        ' the DD value unchanged.
        Dim GC_ID As String = ""
        If Me.cboGodina.EditValue = "Dnevnik" Then
            GC_ID = 0
        Else
            GC_ID = Me.cboGodina.EditValue
        End If

        Try
            DT = Ws.PopulateGRIDZagSSInventura(gFirmaGUID, GC_ID).Tables(0)
            Ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SSInventura-PopulateGRIDZag", ex.ToString)
            Exit Sub
        End Try

        ' The grid gets its own copy of the table; the fetched table is then disposed.
        Me.GCZag.DataSource = DT.Copy
        DT.Dispose()

    End Sub

    Private Sub PopulateGRIDSta()

        Dim DT As DataTable
        Dim Ws As New CloudGK.CloudGKClient
        Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        ' When no header row is focused, the cell value is Nothing and converts to 0. In that case
        ' the service is not called and the item grid keeps its previous data source.
        Dim IZ_ID As Integer = Me.GVZag.GetFocusedRowCellValue(Me.colIZ_ID)
        If IZ_ID > 0 Then

            Try
                DT = Ws.PopulateGRIDStaSSInventura(gFirmaGUID, IZ_ID).Tables(0)
                Ws.Close()
            Catch ex As Exception
                GlobalServiceMessage("SSInventura-PopulateGRIDSta", ex.ToString)
                Exit Sub
            End Try

            ' Fills the display columns STATUS and RASHOD from the code columns IS_STATUS and
            ' IS_RASHOD. AcceptChanges then marks the rows as unchanged. Example: IS_STATUS "2"
            ' becomes "Prijedlog za rashod".
            Dim i As Integer = 0
            For i = 0 To DT.Rows.Count - 1
                DT.Rows(i).Item("STATUS") = Inv_GetStatusName(DT.Rows(i).Item("IS_STATUS"))
                DT.Rows(i).Item("RASHOD") = Inv_GetRashodName(DT.Rows(i).Item("IS_RASHOD"))
            Next
            DT.AcceptChanges()

            Me.GCSta.DataSource = DT.Copy
            DT.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Turns an item status code into its display text. "1" and "2" have their own texts, and any
    ''' other code falls back to "Nije provjeren".
    ''' </summary>
    Private Function Inv_GetStatusName(Status As String) As String
        Select Case Status
            Case " 0"
                Return "Nije provjeren"
            Case "1"
                Return "Provjeren"
            Case "2"
                Return "Prijedlog za rashod"
            Case Else
                Return "Nije provjeren"
        End Select
    End Function

    ''' <summary>
    ''' Turns a write-off code into localized text. Only "1" gives LR(164); every other value gives
    ''' LR(165).
    ''' </summary>
    Private Function Inv_GetRashodName(Rashod As String) As String
        Select Case Rashod
            Case "0"
                Return LR(165, -1)
            Case "1"
                Return LR(164, -1)
            Case Else
                Return LR(165, -1)
        End Select
    End Function

#End Region

#Region " Grid "

    ''' <summary>
    ''' A focused row with a non-negative handle reloads its items. A negative handle, meaning no
    ''' row or a group row, empties the item grid.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If myLoading Then Exit Sub
        If GVZag.FocusedRowHandle >= 0 Then
            PopulateGRIDSta()
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts for headers: Enter opens the editor for the focused row, and Delete asks
    ''' for confirmation before removing it.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ModifyZag()
            Case Keys.Delete
                DeleteZag()
        End Select
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        ' The hit test makes sure the double-click landed on a real data row. Clicks on column
        ' headers, empty space or group rows do nothing.
        Dim _HitInfo As GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, System.Windows.Forms.Control).PointToClient(MousePosition))
        If _HitInfo.RowHandle >= 0 AndAlso Not GVZag.GetDataRow(_HitInfo.RowHandle) Is Nothing Then
            ModifyZag()
        End If
    End Sub

    ''' <summary>
    ''' Item-grid shortcuts that mirror the header grid: Enter edits and Delete removes the focused
    ''' item.
    ''' </summary>
    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ModifySta()
            Case Keys.Delete
                DeleteSta()
        End Select
    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        ' The same data-row hit test as for the header grid, so only a double-click on an item row
        ' opens the item editor.
        Dim _HitInfo As GridHitInfo = GVSta.CalcHitInfo(TryCast(sender, System.Windows.Forms.Control).PointToClient(MousePosition))
        If _HitInfo.RowHandle >= 0 AndAlso Not GVSta.GetDataRow(_HitInfo.RowHandle) Is Nothing Then
            ModifySta()
        End If
    End Sub


#End Region

#Region " Ostali dogadjaji "

    ''' <summary>
    ''' Reloads the headers for the newly chosen year. myLoading is held so that rebinding does not
    ''' trigger an item load through FocusedRowChanged. Items are then loaded once explicitly, or
    ''' the item grid is emptied when the year has no headers.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        If myLoading Then Exit Sub
        myLoading = True
        PopulateGRIDZag()

        If GVZag.RowCount > 0 Then
            PopulateGRIDSta()
        Else
            GCSta.DataSource = Nothing
        End If

        myLoading = False
    End Sub

#End Region

#Region " Snimanje i ucitavanje izgleda "

    Private Sub btn_SnimiIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btn_SnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnUcitajOsnovni_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUcitajOsnovni.ItemClick
        ' Deletes the saved layout files and closes the form, so the next opening uses the
        ' designer layout. Saved window size and location are kept.
        DeleteUserSettings()
    End Sub

    ''' <summary>
    ''' ForceInitialize creates the grid columns before RestoreLayoutFromXml runs. A missing window
    ''' setting throws inside the Try and is ignored, which leaves the default bounds.
    ''' </summary>
    Private Sub LoadUserSettings()

        If IO.File.Exists(putDoXMLFaz) Then
            Me.GCZag.ForceInitialize()
            Me.GVZag.RestoreLayoutFromXml(putDoXMLFaz)

            Try
                ' The saved StartUp value is 0, which as FormStartPosition means Manual, so the
                ' Location restored below is honored.
                Me.StartPosition = GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser().UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
                'ovo samo znaci da mu nije ni sacuvana stranica
            End Try

            If IO.File.Exists(putDoXMLFas) Then
                Me.GCSta.ForceInitialize()
                Me.GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes both grid layouts, then saves three per-user entries keyed "UserID|FormName|Size",
    ''' "|Location" and "|StartUp". A fresh classUserSettings object is made for each entry.
    ''' </summary>
    Private Sub SaveUserSettings()
        Me.GVZag.SaveLayoutToXml(putDoXMLFaz)
        Me.GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim saveState As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        'Formbounds 
        saveState.SettingName = "Size"
        saveState.Value1 = Me.ClientSize.Width
        saveState.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(saveState, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        'FormLocation
        saveState = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        saveState.SettingName = "Location"
        saveState.Value1 = Me.Location.X
        saveState.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(saveState, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        'FormState
        saveState = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        saveState.SettingName = "StartUp"
        ' StartUp is always stored as 0 so that LoadUserSettings sets StartPosition to Manual and
        ' uses the saved location.
        saveState.Value1 = 0
        saveState.Value2 = 0
        GetUser.UserSettings.Save(saveState, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        Try
            ' Errors while deleting, such as a locked file, are swallowed, and the form still
            ' closes.
            If IO.File.Exists(putDoXMLFaz) Then IO.File.Delete(putDoXMLFaz)
            If IO.File.Exists(putDoXMLFas) Then IO.File.Delete(putDoXMLFas)
        Catch
        End Try

        Me.Close()
    End Sub

#End Region

#Region " Buttons "

    ''' <summary>
    ''' Opens the header editor in new mode with ID -1, an empty document number and note, and
    ''' today's short date. The editor is non-modal, and its result comes back through ZagCallBack.
    ''' </summary>
    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        If Me.cboGodina.EditValue = "Dnevnik" Then
            Dim SSInvZag As New SSInventuraZag
            SSInvZag.myNew = True
            SSInvZag.myZagID = -1
            SSInvZag.myDok = ""
            SSInvZag.myDatDok = FMDT(Now, DateFormat.ShortDate)
            SSInvZag.MyNapomena = ""
            SSInvZag.myCallBack = New GenericSaveDelegate5(AddressOf ZagCallBack)
            SSInvZag.Owner = Me
            SSInvZag.Show()
        End If
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        ModifyZag()
    End Sub

    ''' <summary>
    ''' For a new header: reload the headers, focus the one with the returned ZagID, create all of
    ''' its items on the server, then load them. For an edited header: write the returned values
    ''' into the focused row only, with no service reload.
    ''' </summary>
    Private Sub ZagCallBack(ByVal isNew As Boolean, ByVal ZagID As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Napomena As String)
        If isNew Then

            PopulateGRIDZag()

            Dim a As Integer = 0
            Dim FR As Integer = 0
            ' Row handles 0 to RowCount-1 are the visible rows in display order. If ZagID is not
            ' among them, nothing is selected or focused.
            For a = 0 To Me.GVZag.RowCount - 1
                If Me.GVZag.GetRowCellValue(a, Me.colIZ_ID) = ZagID Then
                    FR = a
                    Me.GVZag.ClearSelection()
                    Me.GVZag.SelectRow(FR)
                    ' With myLoading False, setting the focused row raises FocusedRowChanged,
                    ' which loads the items of the new header.
                    Me.GVZag.FocusedRowHandle = FR
                    Exit For
                End If
            Next

        Else

            Me.GVZag.SetFocusedRowCellValue(Me.colIZ_DOK, Dok)
            Me.GVZag.SetFocusedRowCellValue(Me.colIZ_DATDOK, DatDok)
            Me.GVZag.SetFocusedRowCellValue(Me.colIZ_NAPOMENA, Napomena)
            Me.GVZag.RefreshData()

        End If

        ' This runs after the new header has been focused, so PopulateGRIDSta reads that header's
        ' IZ_ID when it loads the freshly created items.
        If isNew Then
            Inv_KreirajSveStavkeZaInventuru(ZagID, DatDok)
            Me.PopulateGRIDSta()
        End If
    End Sub


    ''' <summary>
    ''' Asks the server to generate every item for the header as of the given date. A non-empty
    ''' myMsg returned by the service, or an exception, is shown as a warning.
    ''' </summary>
    Private Sub Inv_KreirajSveStavkeZaInventuru(ZagID As Integer, Datum As Date)
        Dim Ws As New CloudSifrarnici.CloudSifrarniciClient
        Dim myMsg As String = ""

        Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Ws.SS_INV_KreirajSveStavkeZaInventuru(gFirmaGUID, ZagID, Datum, myMsg)

            If Not myMsg = "" Then
                WarningMessage(myMsg)
                Ws.Close()
                Exit Sub
            End If

            Ws.Close()
        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        ' Adding an item needs "Dnevnik" and at least one header. The new item belongs to the
        ' focused header, uses item ID -1, and returns through StaCallBack.
        If Me.cboGodina.EditValue = "Dnevnik" AndAlso Me.GVZag.RowCount > 0 Then
            Dim SSInvSTA As New SSInventuraSta

            SSInvSTA.myNew = True
            SSInvSTA.myZagID = GVZag.GetFocusedRowCellValue(Me.colIZ_ID)
            SSInvSTA.myStaID = -1
            SSInvSTA.myCallBack = New SSinvStaDelegate(AddressOf StaCallBack)
            SSInvSTA.Owner = Me

            SSInvSTA.Show()

        End If
    End Sub

    ''' <summary>
    ''' IsNew comes last here, unlike ZagCallBack. New items reload the grid and focus the row whose
    ''' IS_ID equals StaID. Edits write both the code and the display-text columns for status and
    ''' write-off into the focused row, so no reload is needed.
    ''' </summary>
    Private Sub StaCallBack(ByVal StaID As String, ByVal Sifra As String, ByVal Naziv As String, ByVal StatusID As String, ByVal StatusName As String, ByVal Napomena As String, ByVal ObrJed As String, ByVal RashodID As String, ByVal RashodName As String, ByVal IsNew As Boolean)
        If IsNew Then

            PopulateGRIDSta()

            Dim a As Integer = 0
            Dim FR As Integer = 0
            For a = 0 To Me.GVSta.RowCount - 1
                If Me.GVSta.GetRowCellValue(a, Me.colIS_ID) = StaID Then
                    FR = a
                    Me.GVSta.ClearSelection()
                    Me.GVSta.SelectRow(FR)
                    Me.GVSta.FocusedRowHandle = FR
                    Exit For
                End If
            Next

        Else

            Me.GVSta.SetFocusedRowCellValue(Me.colIS_SIFRA, Sifra)
            Me.GVSta.SetFocusedRowCellValue(Me.colSS_NAZIV, Naziv)
            Me.GVSta.SetFocusedRowCellValue(Me.colIS_STATUS, StatusID)
            Me.GVSta.SetFocusedRowCellValue(Me.colSTATUS, StatusName)
            Me.GVSta.SetFocusedRowCellValue(Me.colIS_NAPOMENA, Napomena)
            Me.GVSta.SetFocusedRowCellValue(Me.colIS_OBRJED, ObrJed)
            Me.GVSta.SetFocusedRowCellValue(Me.colIS_RASHOD, RashodID)
            Me.GVSta.SetFocusedRowCellValue(Me.colRASHOD, RashodName)
            Me.GVSta.RefreshData()

        End If
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        ModifySta()
    End Sub

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

#End Region

#Region " Buttons program "

    ''' <summary>
    ''' Opens the header editor in edit mode, filled from the focused row. The date is reformatted
    ''' with FMDT into short-date text, and the result returns through ZagCallBack.
    ''' </summary>
    Private Sub ModifyZag()
        If Me.cboGodina.EditValue = "Dnevnik" Then
            Dim SSInvZag As New SSInventuraZag
            SSInvZag.myNew = False
            SSInvZag.myZagID = GVZag.GetFocusedRowCellValue(Me.colIZ_ID)
            SSInvZag.myDok = GVZag.GetFocusedRowCellValue(Me.colIZ_DOK)
            SSInvZag.myDatDok = FMDT(GVZag.GetFocusedRowCellValue(Me.colIZ_DATDOK), DateFormat.ShortDate)
            SSInvZag.MyNapomena = GVZag.GetFocusedRowCellValue(Me.colIZ_NAPOMENA)
            SSInvZag.myCallBack = New GenericSaveDelegate5(AddressOf ZagCallBack)
            SSInvZag.Owner = Me
            SSInvZag.Show()
        End If
    End Sub

    Private Sub ModifySta()
        ' The item editor receives both the focused item's values and the focused header's ID, and
        ' its changes come back through StaCallBack.
        If Me.cboGodina.EditValue = "Dnevnik" AndAlso Me.GVZag.RowCount > 0 Then
            Dim SSInvSTA As New SSInventuraSta
            SSInvSTA.myNew = False
            SSInvSTA.myStaID = GVSta.GetFocusedRowCellValue(Me.colIS_ID)
            SSInvSTA.myZagID = GVZag.GetFocusedRowCellValue(Me.colIZ_ID)
            SSInvSTA.mySifra = GVSta.GetFocusedRowCellValue(Me.colIS_SIFRA)
            SSInvSTA.mySifra_Naziv = GVSta.GetFocusedRowCellValue(Me.colSS_NAZIV)
            SSInvSTA.MyNapomena = GVSta.GetFocusedRowCellValue(Me.colIS_NAPOMENA)
            SSInvSTA.myObrJed = GVSta.GetFocusedRowCellValue(Me.colIS_OBRJED)
            SSInvSTA.myStatus = GVSta.GetFocusedRowCellValue(Me.colIS_STATUS)
            SSInvSTA.myRashod = GVSta.GetFocusedRowCellValue(Me.colIS_RASHOD)
            SSInvSTA.myCallBack = New SSinvStaDelegate(AddressOf StaCallBack)
            SSInvSTA.Owner = Me

            SSInvSTA.Show()

        End If
    End Sub

    Private Sub DeleteZag()
        If Me.cboGodina.EditValue = "Dnevnik" Then
            ' ShowYesNo leaves the user's answer in gYesNo. Any answer other than NO goes ahead
            ' with the deletion.
            ShowYesNo(LR(2362, -1), GVZag.GetFocusedRowCellValue(Me.colIZ_DOK), "lorneTra EDI", False)
            If gYesNo <> ENUM_YES_NO.NO Then

                Dim Ws As New CloudSifrarnici.CloudSifrarniciClient
                Dim myMsg As String = ""

                Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

                Try
                    Ws.SS_INV_DeleteZag(gFirmaGUID, GVZag.GetFocusedRowCellValue(Me.colIZ_ID), myMsg)

                    ' A non-empty myMsg from the service means the deletion was refused. The
                    ' warning is shown and the grid is not reloaded.
                    If Not myMsg = "" Then
                        WarningMessage(myMsg)
                        Ws.Close()
                        Exit Sub
                    End If

                    Ws.Close()

                Catch ex As Exception
                    WarningMessage(ex.Message)
                    Exit Sub
                End Try

                ' The header grid is reloaded only after a successful deletion. Exceptions return
                ' earlier with a warning.
                PopulateGRIDZag()

            End If
        End If
    End Sub

    Private Sub DeleteSta()
        If Me.cboGodina.EditValue = "Dnevnik" Then
            ' The confirmation names the item by its IS_SIFRA code. The rest follows the same flow
            ' as DeleteZag, but against the item service call.
            ShowYesNo(LR(2362, -1), GVSta.GetFocusedRowCellValue(Me.colIS_SIFRA), "lorneTra EDI", False)
            If gYesNo <> ENUM_YES_NO.NO Then

                Dim Ws As New CloudSifrarnici.CloudSifrarniciClient
                Dim myMsg As String = ""

                Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

                Try
                    Ws.SS_INV_DeleteSta(gFirmaGUID, GVSta.GetFocusedRowCellValue(Me.colIS_ID), myMsg)

                    If Not myMsg = "" Then
                        WarningMessage(myMsg)
                        Ws.Close()
                        Exit Sub
                    End If

                    Ws.Close()

                Catch ex As Exception
                    WarningMessage(ex.Message)
                    Exit Sub
                End Try

                ' After a successful deletion, the items of the still-focused header are reloaded.
                PopulateGRIDSta()

            End If
        End If
    End Sub


    ''' <summary>
    ''' Copies the visible item rows, in their current sort and filter order, into a table of five
    ''' string columns F1 to F5. The columns are code, name, status text, note and write-off text,
    ''' which match the five column titles passed to LocalListReport.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim DT As New DataTable
        DT.Columns.Add("F1", GetType(String))
        DT.Columns.Add("F2", GetType(String))
        DT.Columns.Add("F3", GetType(String))
        DT.Columns.Add("F4", GetType(String))
        DT.Columns.Add("F5", GetType(String))

        DT.AcceptChanges()

        Dim i As Integer = 0
        For i = 0 To GVSta.RowCount - 1
            Dim R As DataRow
            R = DT.NewRow
            R("F1") = Me.GVSta.GetRowCellValue(i, Me.colIS_SIFRA)
            R("F2") = Me.GVSta.GetRowCellValue(i, Me.colSS_NAZIV)
            R("F3") = Me.GVSta.GetRowCellValue(i, Me.colSTATUS)
            R("F4") = Me.GVSta.GetRowCellValue(i, Me.colIS_NAPOMENA)
            R("F5") = Me.GVSta.GetRowCellValue(i, Me.colRASHOD)
            DT.Rows.Add(R)
        Next

        DT.AcceptChanges()

        Dim MyHelper As String = ""
        ' The report title joins the form caption with the focused header's document number, date
        ' and note, separated by spaces.
        MyHelper = Me.Text & " " & Me.GVZag.GetFocusedRowCellValue(Me.colIZ_DOK) & " " & Me.GVZag.GetFocusedRowCellValue(Me.colIZ_DATDOK) & " " & Me.GVZag.GetFocusedRowCellValue(Me.colIZ_NAPOMENA)

        Dim Rep As New LocalListReport(MyHelper, "Šifra", "Naziv", "Status", "Napomena", "Rashod", DT)

        ' Opens a ribbon print preview of the report. The table is disposed once the preview call
        ' returns.
        Dim pt As PrintTool = New ReportPrintTool(Rep, False)
        pt.ShowRibbonPreview()

        DT.Dispose()
    End Sub

    ''' <summary>
    ''' Posts the focused header on the server. A result starting with "ERROR:" is shown as a
    ''' warning. Any other non-empty result is a document number: for example, "15" gives the
    ''' message ending "RASS-15", and both grids are reloaded. An empty result does nothing.
    ''' </summary>
    Private Sub Knjizi()
        Dim MyResult As String = ""

        Dim Ws As New CloudGK.CloudGKClient
        Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            MyResult = Ws.SS_INV_Knjizi(gFirmaGUID, GVZag.GetFocusedRowCellValue(Me.colIZ_ID), gLanguage)
            Ws.Close()

            If Not MyResult = "" Then
                If MyResult.StartsWith("ERROR:") Then
                    WarningMessage("Service:" & MyResult)
                    Exit Sub
                Else
                    MsgBox("Inventura knjizena pod nalogom: RASS-" & MyResult)
                    PopulateGRIDZag()
                    PopulateGRIDSta()
                End If
            End If
        Catch ex As Exception
            WarningMessage("Local:" & ex.ToString)
        End Try

    End Sub

#End Region

#Region " Import Export Excel "

    ''' <summary>
    ''' Export works only under "Dnevnik". The service returns the data of the focused header, and a
    ''' non-empty MyResult aborts with a warning before any export form opens.
    ''' </summary>
    Private Sub btlExportXLS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btlExportXLS.ItemClick
        If Me.cboGodina.EditValue = "Dnevnik" Then
            Dim MyDT As New DataTable("DT")
            Dim Ws As New CloudAlati.CloudAlatiClient
            Dim MyResult As String = ""

            Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

            Try
                MyDT = Ws.SS_INV_XLSExport(gFirmaGUID, GVZag.GetFocusedRowCellValue(Me.colIZ_ID), "", MyResult).Tables(0)
                If Not MyResult = "" Then
                    WarningMessage(MyResult)
                    Ws.Close()
                    Exit Sub
                End If
                Ws.Close()
            Catch ex As Exception
                WarningMessage(ex.Message)
                Exit Sub
            End Try

            'Export Data to excell
            Dim frm As New ExportToExcelForm
            frm.myPosiljac = "SSInventura"
            frm.inDT = MyDT
            frm.myFileName = "Stalna_Inventura" & "_" & GVZag.GetFocusedRowCellValue(Me.colIZ_DOK)
            frm.Show()

            MyDT.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The import form is modal and disposed by Using. The imported table arrives through
    ''' ExcellCallBack while ShowDialog is still open.
    ''' </summary>
    Private Sub btnImportExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportExcel.ItemClick
        If Me.cboGodina.EditValue = "Dnevnik" Then
            Using ExcellImportForma As New RMUpitnaImportExcel
                ExcellImportForma.CallBackExcel = New ExcelDelegat(AddressOf ExcellCallBack)
                ExcellImportForma.myKonvencija = ""
                ExcellImportForma.myPosiljalac = "SSInventura"

                ExcellImportForma.ShowDialog(Me)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Returns silently when the table is missing, has no rows or has no columns. Next it lists
    ''' every missing required column in one warning. A valid table is sent to the service for the
    ''' focused header inside a DataSet named "DS", with the table renamed "DT".
    ''' </summary>
    Private Sub ExcellCallBack(ByVal DT As DataTable, ByVal Nacin As String)
        If DT Is Nothing Then Exit Sub
        If DT.Rows.Count = 0 Then Exit Sub
        If DT.Columns.Count = 0 Then Exit Sub

        Dim greska As String = ""

        If Not DT.Columns.Contains("IS_SIFRA") Then greska = greska & "Nesdostaje kolona IS_SIFRA" & vbCrLf
        If Not DT.Columns.Contains("IS_STATUS") Then greska = greska & "Nesdostaje kolona IS_STATUS" & vbCrLf
        If Not DT.Columns.Contains("IS_NAPOMENA") Then greska = greska & "Nesdostaje kolona IS_NAPOMENA" & vbCrLf
        If Not DT.Columns.Contains("IS_OBRJED") Then greska = greska & "Nesdostaje kolona IS_OBRJED" & vbCrLf
        If Not DT.Columns.Contains("IS_RASHOD") Then greska = greska & "Nesdostaje kolona IS_RASHOD" & vbCrLf

        If greska <> "" Then
            WarningMessage(greska)
            Exit Sub
        End If

        Dim ds As New DataSet("DS")
        DT.TableName = "DT"
        ds.Tables.Add(DT)

        ' Nacin "0" sends False, and any other value, including an empty string, sends True.
        Dim _Nacin As Boolean = False
        If Nacin = "0" Then
            _Nacin = False
        Else
            _Nacin = True
        End If

        Dim Ws As New CloudAlati.CloudAlatiClient
        Dim MyResult As String = ""

        Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try
            MyResult = Ws.SS_INV_XLSImport(gFirmaGUID, GVZag.GetFocusedRowCellValue(Me.colIZ_ID), ds, _Nacin)
            If Not MyResult = "" Then
                WarningMessage(MyResult)
                Ws.Close()
                Exit Sub
            End If
            Ws.Close()
        Catch ex As Exception
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        ' Items are reloaded only when the service returned an empty result. Warnings and
        ' exceptions leave the grid unchanged.
        PopulateGRIDSta()
    End Sub

#End Region

#Region " Iz pomocnog dokumenta "

    ''' <summary>
    ''' Opens the helper-document picker as a modal dialog. The chosen document comes back through
    ''' IzPomDokCallBack.
    ''' </summary>
    Private Sub btnIzPomDok_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnIzPomDok.ItemClick
        If Me.cboGodina.EditValue = "Dnevnik" Then
            Using FormaSSInventuraIzPomDok As New SSInventuraIzPomDok
                FormaSSInventuraIzPomDok.myCallBack = New GenericSaveDelegat(AddressOf IzPomDokCallBack)

                FormaSSInventuraIzPomDok.ShowDialog(Me)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Sends the chosen helper-document ID and the focused header's ID to the service. A non-empty
    ''' result is shown as a warning and the items are not reloaded; otherwise the item grid is
    ''' refreshed.
    ''' </summary>
    Private Sub IzPomDokCallBack(ByVal ID As String, ByVal isNew As Boolean)

        Dim Ws As New CloudGK.CloudGKClient
        Dim MyResult As String = ""
        Ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        Ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            MyResult = Ws.SSInventuraIzPomDok(gFirmaGUID, ID, GVZag.GetFocusedRowCellValue(Me.colIZ_ID))
            If Not MyResult = "" Then
                WarningMessage(MyResult)
                Exit Sub
            End If
            Ws.Close()
        Catch ex As Exception
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        PopulateGRIDSta()
    End Sub

#End Region


End Class
