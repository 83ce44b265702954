' Shows a date-filtered grid of extra service items for hotel stays, lets the user add, edit or
' delete single items, and prints the grid, with all data read and written through the CloudHotel
' web service. Load fills the service and stay lookups and restores the saved layout while
' IsLoading blocks the change handlers, then fills the grid once. PNL.Visible is the shared mode
' flag: when it is hidden the buttons act on the grid, and when it is shown the print and exit
' buttons act as save and cancel for the edit panel. myPOSE_ID carries the item being edited from
' Izmjeni or btnNovi through to Snimi.
Imports LineWin
Imports DevExpress.XtraEditors.Controls

Public Class ExtraPrintForm

    ''' <summary>
    ''' Appended to the window title in Resursi.
    ''' </summary>
    Friend MySubject As String = ""
    Friend MyPartner As String = ""
    ''' <summary>
    ''' A non-zero value limits the grid query to this stay, preselects it in the stay lookup and
    ''' locks that lookup; 0 shows every stay.
    ''' </summary>
    Friend myPOSS_ID As Integer = 0
    ''' <summary>
    ''' -1 marks a new item (set by btnNovi); Izmjeni replaces it with the POSE_ID of the loaded
    ''' item, and Snimi sends it both inside the row and as its own argument.
    ''' </summary>
    Friend myPOSE_ID As Integer = -1
    ''' <summary>
    ''' Invoked from FormClosing so the caller can refresh its own data, whichever way the form is
    ''' closed.
    ''' </summary>
    Friend myCallback As RefreshDelegat = Nothing

    ''' <summary>
    ''' Starts True so that setting control values during Load does not fire the recalculation and
    ''' grid-reload handlers.
    ''' </summary>
    Dim IsLoading As Boolean = True
    ''' <summary>
    ''' One layout file for the grid, shared by LoadUserSettings, SaveUserSettings and
    ''' DeleteUserSettings.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ExtraPrintForm_GV.xml"

    Private Sub ExtraPrintForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        fHotExtraPrint = Nothing
    End Sub

    Private Sub ExtraPrintForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The callback is optional, so it is called only when one was supplied.
        If myCallback IsNot Nothing Then
            myCallback.Invoke()
        End If
    End Sub

    Private Sub ExtraPrintForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting cboDatum below would otherwise fire cboDatum_EditValueChanged and reload the
        ' grid before the lookups and layout exist.
        IsLoading = True
        cboDatum.EditValue = Now
        Call Resursi()
        Call PopulateRepositoryUsluge()
        Call PopulateRepositoryPosjete()
        Call PopulateComboOpcije()
        ' The layout is restored before any rows are bound, so the columns come up in their saved
        ' order and width.
        Call LoadUserSettings()
        IsLoading = False
        ' Called directly, after IsLoading is cleared, so the grid loads exactly once during
        ' startup.
        Call PopulateGC()
    End Sub

    Private Sub Resursi()
        Text = "Extra " & LR(2111, -1) & " - " & gHotel_ObjekatNaziv & " " & MySubject

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        col_POSS_ID.Caption = ""
        colDatum.Caption = LR(261, -1)
        col_POSS_BROJ.Caption = LR(369, -1)
        col_ODDAT.Caption = LR(568, -1)
        col_DODAT.Caption = LR(569, -1)
        col_POSS_SUBJECT.Caption = LR(203, -1)
        col_SOB_BROJ.Caption = LR(197, -1)
        col_ART_SIFRA.Caption = LR(347, -1)
        col_ART_NAZIV.Caption = LR(336, -1)
        colPOSE_CIJENA.Caption = LR(922, -1)
        col_POSE_FREQ.Caption = LR(1589, -1)
        colPOSE_UCJENI.Caption = LR(1590, -1)
        colPOSE_KOL.Caption = LR(929, -1)
        colPOSE_VAUCHER.Caption = LR(1175, -1)
        col_POSS_STATUSSTAVKE.Caption = LR(462, -1)
        colPOSE_POPUST.Caption = LR(1077, -1) & "%"
        colPOSE_CIJENAPOPUST.Caption = LR(709, -1)
        colPOSE_ID.Caption = "ID"

        lblBoravak.Text = LR(1695, -1)
        lblUsluga.Text = LR(347, -1)
        lblKol.Text = LR(929, -1)
        lblCijena.Text = LR(1998, -1)
        lblPopustPos.Text = LR(1077, -1) & "%"
        lblIznos.Text = LR(709, -1)
        lblDatum.Text = LR(261, -1)
    End Sub

    Friend Sub PopulateGC()
        ' Turns the value to short-date text and back to drop the time of day, so the service
        ' receives a midnight date; for example 14:30 on a given day becomes 00:00 on that day.
        Dim vDatum As Date = CDate(FormatDateTime(CDate(cboDatum.EditValue), DateFormat.ShortDate))
        Dim ds As DataSet

        ds = New DataSet
        Dim errormsg As String = ""
        Dim Client As New CloudHotel.CloudHotelClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        ' On a service error message or an exception the method returns before binding, so the
        ' grid keeps whatever rows it showed before.
        Try
            ds = Client.ExtraPrint_PopulateGrid(gFirmaGUID, gHotel_ObjekatID, vDatum, gLanguage, myPOSS_ID, errormsg)
            Client.Close()

            If errormsg <> "" Then
                Call WarningMessage(errormsg)
                Exit Sub
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("ExtraPrintForm-PopulateGC", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' Finally runs on every path, after a successful Close too, so the channel is never
            ' left open.
            Client.Abort()
        End Try

        GControl.DataSource = ds.Tables(0)

        ds.Dispose()
    End Sub

    Private Sub PopulateRepositoryUsluge()
        Dim ds As DataSet
        Dim errormsg As String = ""
        Dim Client As New CloudHotel.CloudHotelClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ' The service list is read for the warehouse in gHotel_SkladisteID, not for the
            ' property, since prices are looked up by warehouse.
            ds = Client.Posjete_PopulateRepositoryUsluge(gFirmaGUID, CInt(gHotel_SkladisteID), gLanguage, errormsg)
            Client.Close()

            If errormsg <> "" Then
                Call WarningMessage(errormsg)
                Exit Sub
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("ExtraPrintForm-PopulateRepositoryUsluge", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            Client.Abort()
        End Try


        gboUsluga.Properties.DataSource = ds.Tables(0)

        ' Only the code, name, group and price columns stay visible; DM and the type and category
        ' columns remain in the data but are hidden.
        gboUslugaView.Columns("VM").Caption = LR(347, -1)
        gboUslugaView.Columns("VM").Width = 100
        gboUslugaView.Columns("DM").Visible = False
        gboUslugaView.Columns("NAZIV").Caption = LR(336, -1)
        gboUslugaView.Columns("NAZIV").Width = 300
        gboUslugaView.Columns("GRUPA").Caption = LR(341, -1)
        gboUslugaView.Columns("GRUPA").Width = 200
        gboUslugaView.Columns("SKC_CIJENASA").Caption = LR(922, -1)
        gboUslugaView.Columns("SKC_CIJENASA").Width = 80
        ' N2 shows prices with two decimals, for example 12.5 as 12.50.
        gboUslugaView.Columns("SKC_CIJENASA").DisplayFormat.FormatString = "N2"
        gboUslugaView.Columns("SKC_CIJENASA").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        gboUslugaView.Columns("TIPNIZ").Visible = False
        gboUslugaView.Columns("TIPFLAG").Visible = False
        gboUslugaView.Columns("KATNIZ").Visible = False
        gboUslugaView.Columns("KATFLAG").Visible = False

        ds.Dispose()
    End Sub

    Private Sub PopulateRepositoryPosjete()
        Dim ds As DataSet
        Dim errormsg As String = ""
        Dim Client As New CloudHotel.CloudHotelClient
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ds = Client.ExtraUsluge_PopulateRepPosjete(gFirmaGUID, gHotel_ObjekatID)
            Client.Close()

            If errormsg <> "" Then
                Call WarningMessage(errormsg)
                Exit Sub
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("ExtraPrintForm-PopulateRepositoryPosjete", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            Client.Abort()
        End Try


        gboPosjete.Properties.DataSource = ds.Tables(0)

        ' The stay lookup shows number, room and guest; VM and DM stay in the data source but are
        ' hidden.
        gboPosjeteView.Columns("VM").Caption = "VM"
        gboPosjeteView.Columns("VM").Visible = False
        gboPosjeteView.Columns("DM").Caption = "DM"
        gboPosjeteView.Columns("DM").Width = 100
        gboPosjeteView.Columns("DM").Visible = False
        gboPosjeteView.Columns("POSS_BROJ").Caption = LR(369, -1)
        gboPosjeteView.Columns("POSS_BROJ").Width = 100
        gboPosjeteView.Columns("SOB_BROJ").Caption = LR(197, -1)
        gboPosjeteView.Columns("SOB_BROJ").Width = 100
        gboPosjeteView.Columns("POSS_SUBJECT").Caption = LR(203, -1)
        gboPosjeteView.Columns("POSS_SUBJECT").Width = 200

        ds.Dispose()

        ' When the form opens for one stay, that stay is preselected and the user cannot pick
        ' another, which also makes ClearSta keep it.
        If myPOSS_ID <> 0 Then
            gboPosjete.EditValue = myPOSS_ID
            gboPosjete.Enabled = False
        End If
    End Sub

    Private Sub gboUsluga_EditValueChanged(sender As Object, e As EventArgs) Handles gboUsluga.EditValueChanged
        If Not IsLoading Then
            ' Reads the price-list entry for the chosen service in the current warehouse; the last
            ' argument is passed as 1.
            Dim rCJ As New classCjenovnik(CStr(gboUsluga.EditValue), gHotel_SkladisteID, 1)
            If rCJ IsNot Nothing Then
                ceCijena.EditValue = FMDec(rCJ.CijenaSa, 2)
                ' A new service starts with no discount, so the total is just price times quantity
                ' until the discount is recalculated below.
                cePopustPos.EditValue = 0
                ceCijenaPopustIZNOS.EditValue = FMDec(rCJ.CijenaSa * seKol.EditValue, 2)
            End If
            rCJ.Dispose()
        End If
        ' These two run even while loading, so the discount and total always match the selected
        ' service.
        Call PostaviPolitiku()
        Call PostaviIznos()
    End Sub

    Private Sub PostaviPolitiku()
        Dim cPart As String = ""
        ' Joins the date picked in cboDatum with the current time of day, so the discount lookup
        ' is made for that date.
        Dim MyDate As Date = CDate(FMDT(CDate(cboDatum.EditValue), DateFormat.ShortDate) & " " & Hour(Now) & ":" & Minute(Now) & ":" & Second(Now))

        If cPart <> "" AndAlso gboUsluga.Text <> "" Then
            Dim rPop As New classPolitike.classPopust(cPart, CStr(gboUsluga.EditValue), MyDate, "", "", "", "", "", 0, 1, 1, 0D, 0D, 0D)
            cePopustPos.EditValue = FMDec(rPop.PopustUkupno, gZ + 1)
        Else
            cePopustPos.EditValue = 0D
        End If
    End Sub

    Private Sub PostaviIznos()
        ' Total = price × quantity × (1 − discount/100), rounded to 2 places; for example price
        ' 50, quantity 2 and discount 10 give 100 × 0.9 = 90.00.
        ceCijenaPopustIZNOS.EditValue = FMDec((ceCijena.EditValue * seKol.EditValue) * (1 - (cePopustPos.EditValue / 100D)), 2)
    End Sub

    Private Sub cboDatum_EditValueChanged(sender As Object, e As EventArgs) Handles cboDatum.EditValueChanged
        ' Reloads the grid for the new date, but not while Load is still setting the initial date.
        If Not IsLoading Then
            Call PopulateGC()
        End If
    End Sub


    Private Sub PopulateComboOpcije()

        ' Builds a small in-memory table for the options menu: 0 saves the layout, 1 deletes it, 2
        ' opens the column chooser.
        Dim NewDataTable As DataTable = New DataTable("Opcije")
        NewDataTable.Columns.Add("ID", Type.GetType("System.Int16"))
        NewDataTable.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim newrow As DataRow = NewDataTable.NewRow
        newrow("ID") = 0
        newrow("Naziv") = LR(61, -1)
        NewDataTable.Rows.Add(newrow)

        newrow = NewDataTable.NewRow
        newrow("ID") = 1
        newrow("Naziv") = LR(62, -1)
        NewDataTable.Rows.Add(newrow)

        newrow = NewDataTable.NewRow
        newrow("ID") = 2
        newrow("Naziv") = LR(138, -1)
        NewDataTable.Rows.Add(newrow)

        cboOpcije.Properties.DataSource = NewDataTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim COL As LookUpColumnInfo
        ' Adds one visible column so the drop-down lists only the option names and hides the ID.
        COL = New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(COL)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If Not IsLoading Then
            If cboOpcije.EditValue IsNot Nothing Then
                ' The value is compared as text because it comes back as the Int16 from the ID
                ' column.
                Select Case cboOpcije.EditValue.ToString
                    Case "0"
                        Call SaveUserSettings()
                    Case "1"
                        Call DeleteUserSettings()
                    Case "2"
                        ' Opens the column chooser at the right-hand edge of the grid, level with
                        ' the grid top on the screen.
                        GView.ColumnsCustomization(New Point(GControl.Width, GControl.Top + Top))
                End Select

                ' Resetting the menu lets the same option be chosen again; this refires the
                ' handler, but the Nothing check above makes that a no-op.
                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

    Private Sub LoadUserSettings()
        ' Window size, position and start mode are restored only when a saved grid layout exists,
        ' since all of them are written together by SaveUserSettings.
        If IO.File.Exists(putDoXML) Then
            ' The grid must be initialized before a layout can be applied to its view.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            ' A missing or unreadable setting is ignored and the form keeps its designer size and
            ' position.
            Try
                ' Settings are keyed as "UserID|FormName|Setting", matching the keys written in
                ' SaveUserSettings.
                StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|StartUp").Value1)
                ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Size").Value2))
                Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Location").Value2))
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Writes the grid layout first; LoadUserSettings checks for this file before reading the
        ' window settings.
        GView.SaveLayoutToXml(putDoXML)

        Dim pv1 As classUserSettings
        pv1 = New classUserSettings(GetUser.UserID, Name.ToString)
        pv1.SettingName = "Size"
        pv1.Value1 = ClientSize.Width
        pv1.Value2 = ClientSize.Height
        GetUser.UserSettings.Save(pv1, GetUser.UserID & "|" & Name.ToString & "|Size")

        pv1 = New classUserSettings(GetUser.UserID, Name.ToString)
        pv1.SettingName = "Location"
        pv1.Value1 = Location.X
        pv1.Value2 = Location.Y
        GetUser.UserSettings.Save(pv1, GetUser.UserID & "|" & Name.ToString & "|Location")
        pv1 = New classUserSettings(GetUser.UserID, Name.ToString)

        ' Saved as 0, which read back as FormStartPosition is Manual, so the stored Location is
        ' honored on the next open.
        pv1.SettingName = "StartUp"
        pv1.Value1 = 0
        pv1.Value2 = 0
        GetUser.UserSettings.Save(pv1, GetUser.UserID & "|" & Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        ' Removes the saved layout and closes the form, so the next open uses the designer layout;
        ' nothing happens if no layout was saved.
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' In grid mode this closes the form; in edit mode it only leaves the panel, dropping the
        ' unsaved edits.
        If PNL.Visible = False Then
            Call Sviraj("Izlaz")
            Me.Close()
        Else
            Call LockFields(False)
        End If
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' Resets the item id to -1 so that Snimi stores a new item rather than overwriting the
        ' last edited one.
        myPOSE_ID = -1
        Call ClearSta()
        Call LockFields(True)
        gboPosjete.Focus()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Call Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Call Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' The same button prints in grid mode and saves in edit mode; LockFields changes its
        ' caption to match.
        If PNL.Visible = False Then
            Call Printaj()
        Else
            Call Snimi()
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call Izmjeni()
            Case Keys.Delete
                Call Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left-button double click on a data row opens the editor; negative handles are
        ' group or other special rows.
        If e.Button = MouseButtons.Left And (e.Clicks >= 2) Then
            If e.RowHandle >= 0 Then
                Call Izmjeni()
            End If
        End If
    End Sub

    Private Sub Izmjeni()
        ' The Enabled checks keep the keyboard and double-click paths from opening the editor when
        ' the button itself is disabled.
        If btnIzmjeni.Enabled Then
            If GView.FocusedRowHandle >= 0 Then
                Call ClearSta()
                Call LockFields(True)
                Dim StavkaID As String = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colPOSE_ID))
                Dim ds As New DataSet("DS")
                Dim i As Integer = 0
                Dim Client As New CloudHotel.CloudHotelClient
                Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                Client.ClientCredentials.UserName.Password = gAutoLoginPassword
                Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
                Try
                    ' The whole item is loaded again from the service by its POSE_ID instead of
                    ' being read from the grid row.
                    ds = Client.ExtraUsluge_Load(gFirmaGUID, CInt(StavkaID))
                    Client.Close()
                Catch ex As Net.WebException
                    GlobalServiceMessage("ExtraPrintForm-Izmjeni", ex.ToString)
                    Exit Sub
                Catch ex As Exception
                    WarningMessage(ex.ToString)
                    Exit Sub
                Finally
                    Client.Abort()
                End Try

                ' Each row overwrites the fields, so if the service returns more than one row, the
                ' last one is shown.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    myPOSE_ID = ds.Tables(0).Rows(i)("POSE_ID")
                    gboPosjete.EditValue = ds.Tables(0).Rows(i)("POSS_ID")
                    ' Setting the service fires its change handler, which fills in price-list
                    ' values; the stored price, discount and total set on the next lines then
                    ' replace them, so this order must be kept.
                    gboUsluga.EditValue = ds.Tables(0).Rows(i)("POSE_ARTIKAL")
                    seKol.EditValue = ds.Tables(0).Rows(i)("POSE_KOL")
                    ceCijena.EditValue = ds.Tables(0).Rows(i)("POSE_CIJENA")
                    cePopustPos.EditValue = ds.Tables(0).Rows(i)("POSE_POPUST")
                    ceCijenaPopustIZNOS.EditValue = ds.Tables(0).Rows(i)("POSE_CIJENAPOPUST")
                    deDatum.EditValue = ds.Tables(0).Rows(i)("POSE_DATUM_VRIJEME")
                Next
                ds.Dispose()
                gboPosjete.Focus()
            End If
        End If
    End Sub

    Private Sub Brisi()
        If btnBrisi.Enabled Then
            If Not (GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = Integer.MinValue + 2) Then 'Filter controls!! 
                ' The confirmation text shows the item id and service name taken from the focused
                ' grid row.
                Dim StavkaID As String = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colPOSE_ID))
                Dim RowHandle As Integer = 0

                If StavkaID <> "" Then

                    Call ShowYesNo(LR(2362, -1) & " " & StavkaID & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, col_ART_NAZIV), "", LR(21, -1), False)
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                    ' The handle is saved before the service call so the same grid row can be
                    ' removed and focus moved afterwards.
                    RowHandle = GView.FocusedRowHandle

                    Dim Client As New CloudHotel.CloudHotelClient
                    Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    Client.ClientCredentials.UserName.Password = gAutoLoginPassword
                    Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
                    Try
                        Client.ExtraUsluge_Brisi(gFirmaGUID, CInt(StavkaID))
                        Client.Close()
                    Catch ex As Net.WebException
                        GlobalServiceMessage("ExtraPrintForm-Brisi", ex.ToString)
                        Exit Sub
                    Catch ex As Exception
                        WarningMessage(ex.ToString)
                        Exit Sub
                    Finally
                        Client.Abort()
                    End Try

                    ' The row is removed from the bound table locally, so the grid is not reloaded
                    ' from the service.
                    GControl.DataSource.Rows.Remove(GView.GetDataRow(RowHandle))
                    ' Focus moves to the row above the deleted one; for example, deleting row 3
                    ' focuses row 2, and deleting row 0 leaves focus where the grid puts it.
                    If RowHandle > 0 And GView.RowCount > 0 Then
                        GView.ClearSelection()
                        GView.SelectRow(RowHandle - 1)
                        GView.FocusedRowHandle = RowHandle - 1
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Printaj()

        ' Header holds the system and company names at left and the window title with the grid
        ' date in the centre; the right header is empty.
        Dim lt As String = "Line.System - " & GetFirma.FirmaIme
        Dim ct As String = Text & " " & cboDatum.EditValue
        Dim rt As String = ""
        Dim lb As String = My.Application.Info.Copyright
        ' DevExpress fills this placeholder with the page number and page count.
        Dim cb As String = "[Page # of Pages #]"
        Dim rb As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The current date and time are added after the user name only when the company setting
        ' asks for dates on documents.
        If GetFirma.DatumNaDokumentima = True Then
            rb = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            rb = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' Any earlier header and footer text is cleared before the new text is added, so repeated
        ' prints do not pile up entries.
        Dim hfClassic As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        hfClassic.Header.Content.Clear()
        hfClassic.Footer.Content.Clear()
        hfClassic.Header.Content.AddRange(New String() {lt, ct, rt})
        hfClassic.Footer.Content.AddRange(New String() {lb, cb, rb})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub

    Private Sub ClearSta()
        ' Resets the panel to one unit with no price, discount or total, dated on the day shown in
        ' the grid.
        gboUsluga.EditValue = Nothing
        seKol.EditValue = 1
        ceCijena.EditValue = 0
        cePopustPos.EditValue = 0
        ceCijenaPopustIZNOS.EditValue = 0
        deDatum.EditValue = cboDatum.EditValue

        ' The stay is cleared only when the form is not locked to one stay.
        If myPOSS_ID = 0 Then
            gboPosjete.EditValue = Nothing
        End If
    End Sub

    Private Sub seKol_LostFocus(sender As Object, e As EventArgs) Handles seKol.LostFocus
        ' The total is recalculated whenever quantity, price or discount loses focus, with the
        ' same formula as after a service change.
        Call PostaviIznos()
    End Sub

    Private Sub ceCijena_LostFocus(sender As Object, e As EventArgs) Handles ceCijena.LostFocus
        Call PostaviIznos()
    End Sub

    Private Sub cePopustPos_LostFocus(sender As Object, e As EventArgs) Handles cePopustPos.LostFocus
        Call PostaviIznos()
    End Sub

    Private Sub LockFields(ulaz As Boolean)
        ' True shows the edit panel and hides the grid actions, turning the print and exit buttons
        ' into save and cancel; False restores grid mode.
        If ulaz Then
            PNL.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
        Else
            PNL.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
        End If
    End Sub

    Private Sub Snimi()
        Dim errormsg As String = ""
        Dim nCtrl As System.Windows.Forms.Control = Nothing

        ' Every missing required field is listed in one warning, and focus goes to the first one;
        ' for example, with no stay and no date the message lists both and focuses the stay
        ' lookup.
        If gboPosjete.EditValue = Nothing Then
            errormsg = LR(176, -1) & vbCrLf
            errormsg = errormsg & " - " & lblBoravak.Text & vbCrLf
            nCtrl = gboPosjete
        End If

        If gboUsluga.Text = "" Then
            ' A header line is added and focus is set only for the first missing field, so later
            ' fields just add their own line.
            If errormsg = "" Then
                errormsg = LR(176, -1) & vbCrLf
                nCtrl = gboUsluga
            End If
            errormsg = errormsg & " - " & lblUsluga.Text & vbCrLf
        End If

        If deDatum.Text = "" Then
            If errormsg = "" Then
                errormsg = LR(176, -1) & vbCrLf
                nCtrl = deDatum
            End If
            errormsg = errormsg & " - " & lblDatum.Text & vbCrLf
        End If


        If errormsg <> "" Then
            Call WarningMessage(errormsg & vbCrLf & LR(352, -1))
            nCtrl.Focus()
        Else
            ' The item is sent as a one-row table whose columns match those read in Izmjeni, plus
            ' frequency, price-flag and voucher fields that are always sent as 0.
            Dim ds As New DataSet("DS")
            Dim dt As DataTable = New DataTable("DT")
            dt.Columns.Add("POSE_ID", GetType(Integer))
            dt.Columns.Add("POSS_ID", GetType(Integer))
            dt.Columns.Add("POSE_ARTIKAL", GetType(String))
            dt.Columns.Add("POSE_CIJENA", GetType(Decimal))
            dt.Columns.Add("POSE_POPUST", GetType(Decimal))
            dt.Columns.Add("POSE_CIJENAPOPUST", GetType(Decimal))
            dt.Columns.Add("POSE_FREQ", GetType(Int16))
            dt.Columns.Add("POSE_UCIJENI", GetType(Boolean))
            dt.Columns.Add("POSE_KOL", GetType(Decimal))
            dt.Columns.Add("POSE_VAUCHER", GetType(Boolean))
            dt.Columns.Add("POSE_DATUM_VRIJEME", GetType(Date))


            Dim row = dt.NewRow()
            row("POSE_ID") = myPOSE_ID
            row("POSS_ID") = gboPosjete.EditValue
            row("POSE_ARTIKAL") = gboUsluga.EditValue
            row("POSE_CIJENA") = ceCijena.EditValue
            row("POSE_POPUST") = cePopustPos.EditValue
            row("POSE_CIJENAPOPUST") = ceCijenaPopustIZNOS.EditValue
            row("POSE_FREQ") = 0
            row("POSE_UCIJENI") = 0
            row("POSE_KOL") = seKol.EditValue
            row("POSE_VAUCHER") = 0
            row("POSE_DATUM_VRIJEME") = deDatum.EditValue
            dt.Rows.Add(row)

            ds.Tables.Add(dt)

            Dim servisMsg As String = ""
            Dim Client As New CloudHotel.CloudHotelClient
            Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            Client.ClientCredentials.UserName.Password = gAutoLoginPassword
            Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
            Try
                Client.ExtraUsluge_Snimi(gFirmaGUID, myPOSE_ID, ds, servisMsg)
                Client.Close()

                ' A message from the service leaves the panel open with its values, so the user
                ' can correct them and save again.
                If servisMsg <> "" Then
                    Call WarningMessage(servisMsg)
                    Exit Sub
                End If
            Catch ex As Net.WebException
                GlobalServiceMessage("ExtraPrintForm-Izmjeni", ex.ToString)
                Exit Sub
            Catch ex As Exception
                WarningMessage(ex.ToString)
                Exit Sub
            Finally
                Client.Abort()
            End Try

            ds.Dispose()

            ' After a successful save the grid is reloaded from the service and the form goes back
            ' to grid mode.
            Call PopulateGC()
            Call LockFields(False)
        End If
    End Sub

End Class
