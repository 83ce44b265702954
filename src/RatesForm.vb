' Maintains a price list that links room type and category pairs to billable services, with all
' data read from and written to a remote CloudHotel service. The left grid (GCTipKat) lists the
' type and category pairs, and the right grid (GCRates) holds the rates for whichever pair is
' focused; clicking the left grid reloads the right one. New and Edit call LockBasicWindow(True),
' which swaps the grid for an editor panel and turns the print and exit buttons into save and
' cancel. Snimi sends the record to the service and then patches the local dsRates row instead of
' reloading it. Each service call builds its own CloudHotelClient with the global credentials,
' closes it on success and aborts it on failure.
Imports LineWin
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.CloudHotel

Public Class RatesForm
    ''' <summary>
    ''' Grid layout file in the user's Documents folder; LoadUserSettings, SaveUserSettings and
    ''' DeleteUserSettings all use this same path.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_RatesForm_GV.xml"
    ''' <summary>
    ''' MyTip and MyTip2 get the same resource text; LockBasicWindow puts MyTip2 on lblTIP in edit
    ''' mode and MyTip back in browse mode.
    ''' </summary>
    Private MyTip As String = LR(1488, -1) ' ------------------- deklaracija varijabli --------------------------------
    Private MyTip2 As String = LR(1488, -1)
    ''' <summary>
    ''' When left empty, Load restores the saved layout and window placement; any other value skips
    ''' that step.
    ''' </summary>
    Friend myPosiljalac As String = ""
    ''' <summary>
    ''' True while the editor panel is shown; btnPrintaj and btnIzlaz read it to choose save or
    ''' cancel instead of print or close.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Set by Novi (True) and Izmjeni (False); Snimi reads it to choose between adding a new local
    ''' row and updating the edited one.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' -1 for a record not yet stored; LoadFields sets it to the edited record's id, and Snimi
    ''' replaces it with the id the service returns.
    ''' </summary>
    Private MyID As Integer = -1
    ''' <summary>
    ''' Grid row handle of the edited row, kept between Izmjeni and Snimi so the same row is updated
    ''' and reselected.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' Stays True for the whole of Load so the click and combo handlers ignore events fired while
    ''' controls are being filled.
    ''' </summary>
    Private isLoading As Boolean = True
    Private dsTipKat As New DataSet
    Private dvManagerTipKat As DataViewManager
    Private dvTipKat As DataView
    Private dsRates As New DataSet   ' ------------------- ostale deklaracije ----------------------------------
    Private dvManagerRates As DataViewManager
    Private dvRates As DataView
    Private Sub RatesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: the type and category grid must be filled before PopulateGridRates, which
        ' reads its focused row to pick the rates to load.
        isLoading = True
        PopulateCBOUsluge()                       ' napuni combo sa uslugama
        PopulateGridTipKat()                      ' napuni grid tipova-kategorija
        PopulateGridRates()                       ' napuni grid cjenovnika
        PopulateComboOpcije()                     ' napuni combo button-izbor izmedju prikaza Tip-kategorija ili Sifra-usluga
        Resursi()                                 ' resursi
        ' Saved settings are restored only when no value was put in myPosiljalac before the form
        ' was shown.
        If myPosiljalac = "" Then
            LoadUserSettings()                    ' load user settings
            lblTIP.BackColor = Color.White
            PictureEdit1.BackColor = Color.White
        End If
        ButtonsEnabled()
        isLoading = False
    End Sub
    ''' <summary>
    ''' Edit, delete and print need at least one rate row, so all three are disabled when the view
    ''' is missing or empty; the New button is left as it is.
    ''' </summary>
    Private Sub ButtonsEnabled()          ' prema uslovima koji se testiraju, kontroliraju se buttoni ....
        If dvRates Is Nothing OrElse dvRates.Count = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If
    End Sub
    Private Sub Resursi()
        Me.Text = LR(1457, -1) & " - " & gHotel_ObjekatNaziv
        ' ------------ naslov forme --------------------------------------------------------------------

        Me.CancelButton = btnIzlaz
        lblTIP.Text = MyTip
        ' ------------ opis prozora --------------------------------------------------------------------
        xTP1.Text = LR(628, -1) '"Stavka"
        col_TIP.Caption = LR(2695, -1) '"Tip sobe"
        col_KAT.Caption = LR(1125, -1) '"Kategorija"
        col_RAT_SIFRA.Caption = LR(347, -1) '"Šifra"
        col_ART_NAZIV.Caption = LR(336, -1) ' Naziv"
        col_SKC_CIJENASA.Caption = LR(922, -1) ' "Cijena"
        lblTipSobe.Text = LR(2695, -1) '"Tip sobe"
        lblKat.Text = LR(1125, -1) '"Kategorija"
        lblUsluga.Text = LR(347, -1) ' "Usluga"
        ceAktivno.Text = LR(1920, -1) ' "Aktivan"
        btnNovi.Text = LR(157, 0) '"Novi"
        btnIzmjeni.Text = LR(158, 0) '"Izmjeni"
        btnPrintaj.Text = LR(160, 0) '"Štampa"
        btnBrisi.Text = LR(159, 0) '"Briši"
        btnIzlaz.Text = LR(56, 1) ' "Izlaz"
        ' ------------- Resursi od - do -----------------------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub
    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    ''' <summary>
    ''' In edit mode this button is the save button, so it calls Snimi instead of Printaj.
    ''' </summary>
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' In edit mode the exit button only cancels the edit and returns to the grid; otherwise it
        ' closes the form.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub
    Private Sub PopulateGridTipKat()                    ' napuni grid tip-kategorija
        ' Same client pattern as the other service calls: set credentials and endpoint, call,
        ' Close on success, Abort on any exception.
        Dim sqlClient As New CloudHotelClient
        ' ------------------------------------------------------------------------------------------------------------------------------------------
        sqlClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik                                 ' AUTENTIFIKACIJA user-a 
        sqlClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        sqlClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            dsTipKat = sqlClient.Rates_PopulateGridTipKat(gFirmaGUID)                        ' Get data
            sqlClient.Close()
            ' ------------------------------------------------------------------------
        Catch ex As Net.WebException
            sqlClient.Abort()
            GlobalServiceMessage("RatesForm-PopulateGridTipKat", ex.ToString)
            Exit Sub
        Catch e As Exception
            sqlClient.Abort()
            WarningMessage(e.ToString)
            Exit Sub
        End Try
        ' The grid is bound through a DataView of the first returned table so it can be filtered
        ' and sorted without changing the DataSet.
        dvManagerTipKat = New DataViewManager(dsTipKat)
        dvTipKat = dvManagerTipKat.CreateDataView(dsTipKat.Tables(0))
        GCTipKat.DataSource = dvTipKat
    End Sub
    Private Sub PopulateGridRates()      ' populate data in gRates grid           
        ' Old rates are cleared first, so on failure the grid shows no stale rows for the previous
        ' pair.
        dsRates.Clear()
        ' ------------------- here I used ColumnView to get focused view of one gridcontrol that contains endless different views
        Dim view As ColumnView = CType(GCTipKat.FocusedView, ColumnView)
        ' Type and category come from the focused left row and together pick which rates the
        ' service returns.
        Dim mySobaTip As String = CType(view.GetRowCellValue(view.FocusedRowHandle, col_TIP), String)
        Dim myKAT As String = CType(view.GetRowCellValue(view.FocusedRowHandle, col_KAT), String)
        Dim sqlClient As New CloudHotelClient
        ' ------------------------------------------------------------------------------------------------------------------------------------------
        sqlClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik                           ' AUTENTIFIKACIJA user-a 
        sqlClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        sqlClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Dim sMessage As String = ""
        Try
            dsRates = sqlClient.Rates_PopulateGrid(gFirmaGUID, mySobaTip, myKAT, gHotel_SkladisteID, sMessage)    ' Get data
            sqlClient.Close()
            ' A non-empty sMessage from the service counts as an error: it is shown and the grid
            ' is not rebound.
            If sMessage <> "" Then
                WarningMessage("sMessage:" & sMessage)
                Exit Sub
            End If
            ' ------------------------------------------------------------------------
        Catch ex As Net.WebException
            sqlClient.Abort()
            GlobalServiceMessage("exw:RatesForm-PopulateGridRates", ex.ToString)
            Exit Sub
        Catch e As Exception
            sqlClient.Abort()
            WarningMessage("ex:" & e.ToString)
            Exit Sub
        End Try
        dvManagerRates = New DataViewManager(dsRates)
        dvRates = dvManagerRates.CreateDataView(dsRates.Tables(0))
        GCRates.DataSource = dvRates
        ' Runs after every reload because the number of rate rows decides whether edit, delete and
        ' print are allowed.
        ButtonsEnabled()
    End Sub
    Private Sub PopulateCBOUsluge()               ' punjenje Combo-usluge
        Dim sqlClient As New CloudHotelClient
        ' ------------------------------------------------------------------------------------------------------------------------------------------
        sqlClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik                                 ' AUTENTIFIKACIJA user-a 
        sqlClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        sqlClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Dim dtUslugeSobe As DataTable
        Try
            ' The warehouse id is converted to Integer here, while PopulateGridRates passes it as
            ' it stands.
            dtUslugeSobe = sqlClient.Rates_PopulateCBOUsluge(gFirmaGUID, CInt(gHotel_SkladisteID)).Tables(0)          ' Get data
            sqlClient.Close()
            ' ------------------------------------------------------------------------
        Catch ex As Net.WebException
            sqlClient.Abort()
            GlobalServiceMessage("RatesForm-PopulateCBOUsluge", ex.ToString)
            Exit Sub
        Catch e As Exception
            sqlClient.Abort()
            WarningMessage(e.ToString)
            Exit Sub
        End Try
        ' The VM column is the value stored in RAT_SIFRA, and DM is the text shown in the closed
        ' editor.
        cboUsluga.Properties.DataSource = dtUslugeSobe
        cboUsluga.Properties.ValueMember = "VM"
        cboUsluga.Properties.DisplayMember = "DM"
        ' The dropdown shows code, name and price columns; Snimi later reads ART_NAZIV and
        ' SKC_CIJENASA from the selected dropdown row.
        Dim ci1 As New LookUpColumnInfo("ART_SIFRA", "", 80)      ' - prilagoditi prema potrebi ------
        cboUsluga.Properties.Columns.Add(ci1)
        ci1 = New LookUpColumnInfo("ART_NAZIV", "", 280)
        cboUsluga.Properties.Columns.Add(ci1)
        ci1 = New LookUpColumnInfo("SKC_CIJENASA", "", 80)      ' - prilagoditi prema potrebi ----
        ci1.FormatType = DevExpress.Utils.FormatType.Custom '-----------------------------------------------------
        ' Price shown with two decimals and aligned right, so 1234.5 appears as 1,234.50 in a
        ' culture that uses comma grouping.
        ci1.FormatString = "N2"
        ci1.Alignment = DevExpress.Utils.HorzAlignment.Far
        cboUsluga.Properties.Columns.Add(ci1)

        dtUslugeSobe.Dispose()
    End Sub
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GView.KeyDown
        ' Enter edits and Delete deletes the focused rate; both targets check their own button
        ' first, so keys do nothing when the grid is empty.
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub
    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a data row edits it; group and other special rows have
        ' negative handles and are skipped.
        If e.Button = MouseButtons.Left And (e.Clicks >= 2) AndAlso e.RowHandle >= 0 Then Izmjeni()
    End Sub
    ''' <summary>
    ''' True enters edit mode (editor shown, grid and left list locked), False returns to browse
    ''' mode; isLockedWindow records which one is active.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)          ' upravlja fokusom forme. ulaz=1 -unos, izmjena, brisanje -print, izlaz
        If ulaz Then
            isLockedWindow = True
            lblTIP.Text = MyTip2
            GCTipKat.Enabled = False
            ' The editor tab control is moved into the place of the rates grid, which is hidden
            ' while editing.
            xTC.Location = New Point(191, 106)
            GCRates.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Enabled on purpose, even with an empty grid, because in edit mode this button saves.
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0) '"Šnimi"
            btnIzlaz.Text = LR(15, 0) '"Otkaži"
            cboOpcije.Visible = False
        Else
            ' Leaving edit mode does not set button enabled states; callers such as Snimi run
            ' ButtonsEnabled afterwards.
            isLockedWindow = False
            GCTipKat.Enabled = True
            lblTIP.Text = MyTip
            GCRates.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1) '"Izlaz"
            cboOpcije.Visible = True
        End If
    End Sub
    Private Sub ClearFields()
        txtTip.Text = ""
        txtKat.Text = ""
        cboUsluga.EditValue = Nothing
        ' New entries start as active by default.
        ceAktivno.Checked = True
    End Sub
    Private Sub Novi()                                   ' novi unos
        ' Runs only when the New button is enabled, so a disabled button also blocks this path.
        If btnNovi.Enabled Then
            LockBasicWindow(True)
            ClearFields()
            cboUsluga.Focus()
            isNew = True
            ' Row index 0 and id -1 mark an unsaved record; Snimi uses the row index returned by
            ' the grid after adding the row.
            myRowIndex = 0
            MyID = -1
            Dim mySobaTip As String = ""
            Dim myKategorija As String = ""
            ' Type and category are copied from the focused left row, so the new rate belongs to
            ' the pair the user has selected.
            Dim view As ColumnView = CType(GCTipKat.FocusedView, ColumnView)
            mySobaTip = CType(view.GetRowCellValue(view.FocusedRowHandle, col_TIP), String)
            myKategorija = CType(view.GetRowCellValue(view.FocusedRowHandle, col_KAT), String)
            txtTip.Text = mySobaTip
            txtKat.Text = myKategorija

        End If
    End Sub
    Private Sub Izmjeni()                                ' izmjena   
        ' Checked here because keyboard and double-click also reach this method, and the button is
        ' disabled when there are no rows.
        If btnIzmjeni.Enabled Then
            ClearFields()
            LockBasicWindow(True)
            ' The rate id of the focused row is loaded again from the service instead of being
            ' read from the grid cells.
            Dim myRatID As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_RAT_ID))
            LoadFields(myRatID)
            ' Saved after LoadFields so Snimi can update and reselect this same grid row.
            myRowIndex = GView.FocusedRowHandle
            isNew = False
        End If
    End Sub
    Private Sub LoadFields(ByVal ID As Integer)             ' load record - only displaying contents in controls
        ' Set before the service call, so MyID holds this id even when loading fails.
        MyID = ID           ' !!! of course record has its ID so here we catch it
        Dim DatasetPostavke As New DataTable
        ' ------------------------------------------------------------------------------------------------------------------------------------------
        Dim sqlClient As New CloudHotelClient
        sqlClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik              ' AUTENTIFIKACIJA user-a 
        sqlClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        sqlClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            DatasetPostavke = sqlClient.Rates_LoadFields(gFirmaGUID, ID).Tables(0)          ' Get data
            sqlClient.Close()
            ' ------------------------------------------------------------------------
        Catch ex As Net.WebException
            sqlClient.Abort()
            GlobalServiceMessage("RatesForm-LoadFields", ex.ToString)
            Exit Sub
        Catch e As Exception
            sqlClient.Abort()
            WarningMessage(e.ToString)
            Exit Sub
        End Try

        ' Expects one row; if several come back the last one wins, and with none the fields stay
        ' as ClearFields left them.
        For i As Integer = 0 To DatasetPostavke.Rows.Count - 1
            txtTip.Text = CStr(DatasetPostavke.Rows(i)("RAT_TIP"))
            txtKat.Text = CStr(DatasetPostavke.Rows(i)("RAT_KAT"))
            cboUsluga.EditValue = DatasetPostavke.Rows(i)("RAT_SIFRA")
            ceAktivno.Checked = CBool(DatasetPostavke.Rows(i)("RAT_AKTIVNO"))
        Next
        DatasetPostavke.Dispose()
    End Sub
    Private Sub Printaj()
        Dim MyHeader0 As String = "Line.System - " & GetFirma.FirmaIme                       ' ------------ header/footer ------------------------------
        Dim MyHeader1 As String
        Dim MyHeader2 As String = ""
        Dim MyFooter0 As String = My.Application.Info.Copyright
        ' Placeholder that the printing library replaces with the current page number and the page
        ' count.
        Dim MyFooter1 As String = "[Page # of Pages #]"
        ' User's first name plus the initial of the surname, for example "Name S. ".
        Dim MyFooter2 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        '---------------------------------------------
        Dim view As ColumnView = CType(GCTipKat.FocusedView, ColumnView)                                  ' get focused tip
        Dim mySobaTip As String = CType(view.GetRowCellValue(view.FocusedRowHandle, col_TIP), String)
        MyHeader1 = LR(2692, -1) & " - " & mySobaTip
        ' The firm setting decides whether the current date and time are added to the user's name
        ' in the footer.
        If GetFirma.DatumNaDokumentima Then
            MyFooter2 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & CStr(Now)
        Else
            MyFooter2 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        ' Each header and footer takes three strings, placed in the left, centre and right slots.
        With TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)     ' Clear default contents.
            .Header.Content.Clear()
            .Footer.Content.Clear()
            ' Specify report headers/footers.
            .Header.Content.AddRange(New String() {MyHeader0, MyHeader1, MyHeader2})
            .Footer.Content.AddRange(New String() {MyFooter0, MyFooter1, MyFooter2})
        End With
        ' The document must be built from the grid before the preview can show it.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(MyBase.LookAndFeel)
    End Sub
    Private Sub Brisi()                    ' brisanje stavke
        If btnBrisi.Enabled Then
            ' Declared locally, so deleting does not change the form's MyID that Snimi uses.
            Dim MyID As Integer
            Dim myName As String = ""
            Dim returnString As String = ""
            MyID = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_RAT_ID))
            myName = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, col_ART_NAZIV))
            myRowIndex = 0
            ' An id of 0 has nothing to delete, and the method leaves before asking.
            If MyID = 0 Then Exit Sub
            ShowYesNo(LR(2362, -1), myName, LR(21, -1), False) ' "Želite li obrisati stavku?") 
            ' ShowYesNo puts the user's answer in the global gYesNo.
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            myRowIndex = GView.FocusedRowHandle
            Dim sqlClient As New CloudHotelClient
            sqlClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik                                 ' AUTENTIFIKACIJA user-a 
            sqlClient.ClientCredentials.UserName.Password = gAutoLoginPassword
            sqlClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
            Try
                ' The service returns an empty string on success; any text is an error message,
                ' and the local row is then kept.
                returnString = sqlClient.Rates_Brisi(gFirmaGUID, MyID)             ' DELETE !
                sqlClient.Close()
                If returnString <> "" Then
                    WarningMessage(returnString)
                    Exit Sub
                End If
            Catch ex As Net.WebException
                sqlClient.Abort()
                GlobalServiceMessage("RatesForm-Brisi", ex.ToString)
                Exit Sub
            Catch e As Exception
                sqlClient.Abort()
                WarningMessage(e.ToString)
                Exit Sub
            End Try
            ' ok !
            dsRates.Tables(0).Rows.Remove(GView.GetDataRow(myRowIndex))
            ' Selects the row above the deleted one; for example, deleting handle 3 selects handle
            ' 2, and deleting handle 0 selects nothing.
            If myRowIndex > 0 And dvRates.Count > 0 Then GView.SelectRow(myRowIndex - 1)
        End If

    End Sub
    Private Sub PopulateComboOpcije()
        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", System.Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", System.Type.GetType("System.String"))
        Dim row As DataRow = dtOpcije.NewRow
        ' ID 0 means save the current layout and window, and ID 1 means forget them;
        ' cboOpcije_EditValueChanged acts on these values.
        row("ID") = 0
        row("Naziv") = LR(61, -1) '"Zapamti"
        dtOpcije.Rows.Add(row)
        row = dtOpcije.NewRow
        row("ID") = 1
        row("Naziv") = LR(62, -1) '"Zaboravi"
        dtOpcije.Rows.Add(row)
        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim ci1 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(ci1)

    End Sub
    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboOpcije.EditValueChanged
        ' Ignored during Load, when binding the combo could raise this event.
        If isLoading Then Exit Sub
        Dim izbor As Object = cboOpcije.EditValue
        If izbor Is Nothing Then Exit Sub
        Select Case izbor.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
        End Select
        ' Resetting the value lets the same choice be picked again; the event this raises stops at
        ' the Nothing check above.
        cboOpcije.EditValue = Nothing
    End Sub
    Private Sub LoadUserSettings()
        ' Window size and position are restored only when the layout file exists, so deleting the
        ' file also drops them.
        If IO.File.Exists(putDoXML) Then
            ' The grid must create its columns before RestoreLayoutFromXml can map the saved
            ' layout onto them.
            GCRates.ForceInitialize()
            Me.GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' Settings keys use the form "UserID|FormName|Setting"; if any setting is missing
                ' or fails to convert, the catch keeps the default placement.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub SaveUserSettings()
        Me.GView.SaveLayoutToXml(putDoXML)
        Dim settings As classUserSettings
        settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)              ' store Size 
        settings.SettingName = "Size"
        settings.Value1 = CStr(Me.ClientSize.Width)
        settings.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(settings, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)              ' store Location
        settings.SettingName = "Location"
        settings.Value1 = CStr(Me.Location.X)
        settings.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(settings, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        settings = New classUserSettings(GetUser.UserID, Me.Name.ToString)              ' store StartUp
        settings.SettingName = "StartUp"
        ' StartUp is saved as 0, which LoadUserSettings puts back as FormStartPosition.Manual, so
        ' the restored Location is actually used.
        settings.Value1 = CStr(0)
        settings.Value2 = CStr(0)
        GetUser.UserSettings.Save(settings, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    Private Sub DeleteUserSettings()
        ' Only the layout file is deleted; the stored window settings remain, but LoadUserSettings
        ' ignores them without the file. The form closes only if the file existed.
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    Private Sub GCTipKat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GCTipKat.Click
        ' Each click outside Load reloads the rates for the left row that is focused at that
        ' moment.
        If isLoading Then Exit Sub
        PopulateGridRates()
    End Sub
    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKat.GotFocus, txtTip.GotFocus, cboUsluga.GotFocus
        ' Selects the whole content when one of these editors gets focus, so typing replaces it.
        sender.SelectAll()
    End Sub
    Private Sub Snimi()          '  snimi izmjene ------------------------------------------------------------------------- 
        Dim Message As String = ""
        Dim contr As Control = Nothing
        ' A service must be chosen; contr stores the first missing control so it can get the focus
        ' after the warning.
        If cboUsluga.EditValue = Nothing Then
            If Message = "" Then
                Message = LR(176, -1) & vbNewLine ' "Potrebno je unijeti:"
                contr = cboUsluga
            End If
            ' Each missing field adds a " - label" line under the heading, for example " -
            ' Usluga".
            Message = Message & " - " & lblUsluga.Text & vbNewLine
        End If
        If Message <> "" Then
            WarningMessage(Message & vbNewLine & LR(352, -1)) ' "Unesite obavezna polja")
            contr.Focus()
            Exit Sub
        End If
        Dim view As ColumnView = CType(GCRates.FocusedView, ColumnView)                                  ' get focused tip 
        Dim focusedID As Integer = CInt(view.GetRowCellValue(view.FocusedRowHandle, col_RAT_ID))
        ' -----------------------------------------------------------------------------------------------------------------
        Dim sqlClient As New CloudHotelClient
        sqlClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik  ' ---------------------------------------------------------------------- AUTENTIFIKACIJA user-a 
        sqlClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        sqlClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ' The service inserts or updates according to isNew and returns the record id, which
            ' becomes MyID for the local row.
            MyID = sqlClient.Rates_Snimi(gFirmaGUID, isNew, MyID, txtTip.Text, txtKat.Text, CInt(gHotel_SkladisteID), CStr(cboUsluga.EditValue), ceAktivno.Checked)  ' insert / update -------------------------------------
            sqlClient.Close()
            ' ------------------------------------------------------------------------
        Catch ex As Net.WebException
            sqlClient.Abort()
            GlobalServiceMessage("RatesForm-Snimi", ex.ToString)
            Exit Sub
        Catch e As Exception
            sqlClient.Abort()
            WarningMessage(e.ToString)
            Exit Sub
        End Try
        Dim myDataRow As DataRow
        ' A new record gets a fresh row in the local table; an edit reuses the row at the handle
        ' saved by Izmjeni.
        If isNew Then myDataRow = dsRates.Tables(0).NewRow Else myDataRow = GView.GetDataRow(myRowIndex)
            myDataRow("RAT_ID") = MyID                                                                   ' new or update row
            myDataRow("RAT_SIFRA") = cboUsluga.EditValue
            ' Name and price come from the selected dropdown row, so the grid shows the correct
            ' values without another service call.
            myDataRow("ART_NAZIV") = cboUsluga.GetColumnValue("ART_NAZIV")
            myDataRow("SKC_CIJENASA") = cboUsluga.GetColumnValue("SKC_CIJENASA")
            If isNew Then dsRates.Tables(0).Rows.Add(myDataRow)
            GCRates.RefreshDataSource()
            If isNew Then
                Try
                    ' Finds the grid handle of the new row by its id; a not-found result
                    ' (Integer.MinValue) or an exception falls back to row 0.
                    myRowIndex = GView.LocateByValue(0, col_RAT_ID, MyID)
                    If myRowIndex = Integer.MinValue Then myRowIndex = 0
                Catch
                    myRowIndex = 0
                End Try
            End If
            GView.SelectRow(myRowIndex)
            Sviraj("STAVKA")
            LockBasicWindow(False)
            ' Run after leaving edit mode because a first added row must enable edit, delete and
            ' print.
            ButtonsEnabled()
    End Sub
      

End Class
