''' <summary>
''' A Windows Forms screen lists hotel journal entries for a chosen date range and lets the user
''' add, edit, delete, print and reassign them. Each read or change goes through a CloudHotel
''' service client that is built per call with the global login and endpoint, closed on success and
''' aborted on failure. Most changes end by calling PopulateGC, which reloads the grid from the
''' service. IsLoading stays True during Load so that the date, option and setup steps cannot
''' trigger a reload before the saved grid layout is restored. Child forms (ExtraSingle,
''' HotelZurnalKnjizi) are given a callback that refreshes this grid when they report back, and this
''' form in turn invokes myCallback when it closes.
''' </summary>
Public Class HotelZurnalForm
    ''' <summary>
    ''' Entry ID that was last passed to an editor. btnNovi resets it to -1, which is the same value
    ''' new records get in ExtraSingle.
    ''' </summary>
    Friend myZ_ID As Integer = -1
    ''' <summary>
    ''' Stay ID sent to the service as a filter in PopulateGC. It defaults to 0 when the caller does
    ''' not set it.
    ''' </summary>
    Friend myPOSS_ID As Integer = 0
    ''' <summary>
    ''' Source type that is used only when myLockedVrsta is True. It is then appended to the title
    ''' and sent as the filter instead of -1.
    ''' </summary>
    Friend myVrsta As Int16 = 2
    Friend myLockedVrsta As Boolean = False
    Friend MySubject As String = ""
    Friend MyPartner As String = ""
    ''' <summary>
    ''' Invoked from FormClosing, so the opener is notified on every close path, including the one
    ''' DeleteUserSettings takes.
    ''' </summary>
    Friend myCallback As RefreshDelegat = Nothing

    ''' <summary>
    ''' True from construction until Load finishes. While it is set, PopulateGC and both
    ''' EditValueChanged handlers return at once, so setting the dates and combos in Load does not
    ''' call the service.
    ''' </summary>
    Private IsLoading As Boolean = True
    ''' <summary>
    ''' Per-user grid layout file in the user's Documents folder. Whether it exists also decides
    ''' whether LoadUserSettings restores the window size and position.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_HotelZurnalForm_GV.xml"

#Region "Load i Unload..."

    Private Sub HotelZurnalForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting the two dates below raises EditValueChanged. Keeping IsLoading True stops each
        ' change from starting its own service reload.
        IsLoading = True

        cboDatum.EditValue = Now()
        cboDODatum.EditValue = Now()

        Resursi()
        PopulateComboOpcije()
        PopulateCM_Grupe()

        ' Runs before IsLoading is cleared, so the restored layout (columns, sorting) applies
        ' before the first data load.
        LoadUserSettings()

        IsLoading = False
        ' This is the first and only load during startup, done after IsLoading is cleared because
        ' PopulateGC exits while it is set.
        PopulateGC()

        ' When this global flag is 1, the posting command is disabled, so popup_Knjizi_ItemClick
        ' cannot be reached from that menu item.
        If (gHotel_BezZurnal = 1) Then
            popup_KnjiziA.Enabled = False
        End If

    End Sub

    Private Sub HotelZurnalForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Lets the opening form refresh itself. It is skipped when the form was opened without a
        ' callback.
        If (myCallback IsNot Nothing) Then
            myCallback.Invoke()
        End If
    End Sub

#End Region

#Region "Resursi Funkcije..."

    Private Sub Resursi()
        ' The title is built in steps: the localized base name and the property name, then the
        ' locked source name, then subject and partner when a subject is set.
        Me.Text = LR(2652, -1) & " - " & gHotel_ObjekatNaziv
        If (myLockedVrsta) Then
            Me.Text = Me.Text & " (" & classPosjeta.GetSourceName(myVrsta) & ") "
        End If
        If (MySubject <> "") Then
            Me.Text = Me.Text & MySubject & " " & MyPartner
        End If
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrint.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        btnServisi.Text = LR(214, -1)

        popup_RefreshZurnalA.Caption = LR(2220, -1) & " " & LR(2652, -1)
        popup_KnjiziA.Caption = LR(457, -1) & " " & LR(2652, -1)

        print_Zurnal.Caption = LR(2652, -1)
        print_Boravci.Caption = LR(1695, -1)
        print_Maloprodaja.Caption = LR(86, -1)
        print_Extra.Caption = "Extra"
        print_Blagajna.Caption = LR(151, -1)

        colZ_ID.Caption = "ID"
        colZ_OBJEKATID.Caption = "ObjekatID"
        colZ_DATUM.Caption = LR(261, -1)
        colZ_POSS_ID.Caption = LR(369, -1)
        colZ_SIFRA.Caption = LR(181, -1)
        colZ_KOL.Caption = LR(929, -1)
        colZ_CIJENA.Caption = LR(922, -1)
        colZ_TARIFA.Caption = LR(200, -1)
        colZ_POPUSTPOS.Caption = LR(1077, -1) & " %"
        colZ_DUGUJE.Caption = LR(453, -1)
        colZ_POTRAZUJE.Caption = LR(454, -1)
        colZ_OPIS.Caption = LR(337, -1)
        colZ_SOURCE.Caption = "SourceID"
        colZ_SKLADISTE.Caption = LR(1040, -1)
        colZ_KNJIZENO.Caption = LR(1004, -1)
        colZ_VN.Caption = LR(450, -1)
        colZ_NALOG.Caption = LR(489, -1)
        colZ_DATNALOG.Caption = LR(443, -1)
        colZ_NP_ID.Caption = "NpID"
        colZ_DATUM_VRIJEME.Caption = "Datum_Vrijeme"
        col_Z_FAKTURA_ID.Caption = "FakturaID"
        col_POG_NAZIV.Caption = LR(341, -1)
        col_POSS_STATUSSTAVKE.Caption = "Status"

        colImePrezime.Caption = LR(359, -1)
        colAgencijaNaziv.Caption = LR(602, -1)
        colFirmaNaziv.Caption = LR(330, -1)
        colSoba.Caption = LR(197, -1)
        colSubject.Caption = LR(260, -1)
        colNaziv.Caption = LR(336, -1)
        colJM.Caption = LR(1073, -1)

        colSource.Caption = LR(350, -1)
        colUserName.Caption = LR(2268, -1)
        colNacinPlacanja.Caption = LR(1271, -1)

        cm_Folio_Gost.Text = "Folio " & LR(203, -1)
        cm_Folio_Grupa.Text = "Folio " & LR(341, -1)
        cm_Folio_Firma.Text = "Folio " & LR(311, -1)
        cm_Folio_Agencija.Text = "Folio " & LR(602, -1)
        cm_Folio_Soba.Text = "Folio " & LR(197, -1)

        cm_Grupa.Text = LR(341, -1)

    End Sub

#End Region

    Private Sub PopulateGC()
        ' Guards against reloads fired by control events while Load is still setting up controls.
        If (IsLoading) Then
            Exit Sub
        End If

        ' FormatDateTime with format 2 yields a short date string, and assigning it back to Date
        ' drops the time. For example, an EditValue of 14:35 on a day becomes midnight of that
        ' day. The string is parsed with the current culture.
        Dim datOd As Date = FormatDateTime(CType(cboDatum.EditValue, Date), 2)
        Dim datDo As Date = FormatDateTime(CType(cboDODatum.EditValue, Date), 2)
        Dim ds As New DataSet
        Dim pomStr As String = ""
        ' -1 is sent when the form is not locked to one source, so the service is not limited to
        ' one type.
        Dim Vrsta As Integer = -1
        If (myLockedVrsta) Then
            Vrsta = myVrsta
        Else
            Vrsta = -1
        End If

        Dim rm As New CloudHotel.CloudHotelClient()
        rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        rm.ClientCredentials.UserName.Password = gAutoLoginPassword
        rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' pomStr is checked after the call. A non-empty value is shown as a warning, and the
            ' method returns before the grid is rebound.
            ds = rm.Zurnal_PopulateGrid(gFirmaGUID, gHotel_ObjekatID, myPOSS_ID, Vrsta, datOd, datDo, gLanguage, pomStr)
            rm.Close()
            If (pomStr <> "") Then
                WarningMessage(pomStr)
                Exit Sub
            End If
            If ((ds IsNot Nothing) AndAlso ds.Tables.Count > 0) Then
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Fills the UserName column from the cached user collection, keyed by the
                    ' row's Z_USERID as a string, as first name and surname joined by a space.
                    ds.Tables(0).Rows(i)("UserName") = mColUsers(ds.Tables(0).Rows(i)("Z_USERID").ToString).Ime & " " & mColUsers(ds.Tables(0).Rows(i)("Z_USERID").ToString).Prezime
                Next
                ' Marks the filled UserName values as unchanged, so the bound table does not carry
                ' them as pending edits.
                ds.AcceptChanges()
            End If
        Catch ex As System.Net.WebException
            rm.Abort()
            GlobalServiceMessage("HotelZurnalForm-PopulateGC", ex.ToString)
            Exit Sub
        Catch ex As Exception
            rm.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' Binds the first returned table. The DataSet is disposed only after binding, and the
        ' bound table is still read through GControl.DataSource in Brisi.
        GControl.DataSource = ds.Tables(0)
        ds.Dispose()
    End Sub

    Private Sub PopulateCM_Grupe()
        ' Builds the group context submenu once at load. Each item's Tag carries the group ID that
        ' cm_Grupa_Click sends to the service.
        Dim dt_grupe As New DataTable
        dt_grupe = classEvents.Grupe("")

        Dim cm As ToolStripMenuItem

        Dim i As Integer = 0
        ' The first item has an empty caption and Tag 0, which lets the user set a stay's group to
        ' 0.
        cm = New ToolStripMenuItem
        cm.Name = "cm_Grupa_" & CStr(0)
        cm.Text = ""
        cm.Tag = 0
        ' All items, including this one, share one Click handler, which reads the chosen group
        ' from the sender's Tag and Text.
        AddHandler cm.Click, New EventHandler(AddressOf cm_Grupa_Click)
        cm_Grupa.DropDownItems.Add(cm)
        For i = 0 To dt_grupe.Rows.Count - 1
            cm = New ToolStripMenuItem
            cm.Name = "cm_Grupa_" & dt_grupe.Rows(i)("POG_ID")
            cm.Text = dt_grupe.Rows(i)("POG_NAZIV")
            cm.Tag = dt_grupe.Rows(i)("POG_ID")
            AddHandler cm.Click, New EventHandler(AddressOf cm_Grupa_Click)
            cm_Grupa.DropDownItems.Add(cm)
        Next

    End Sub

    Private Sub cm_Grupa_Click(sender As Object, e As EventArgs)
        Dim naGrupa As Integer = 0
        Dim naNazivGrupe As String = ""
        Dim Z_ID As Integer = 0
        Dim vr0 As Integer = 0
        Dim Z_POSSID As Integer = 0
        ' Runs only when the focused handle is not one of the two special negative handles checked
        ' here.
        If (Not (GView.FocusedRowHandle = Int32.MinValue Or GView.FocusedRowHandle = -2147483646)) Then
            naGrupa = CType(sender, ToolStripMenuItem).Tag
            naNazivGrupe = CType(sender, ToolStripMenuItem).Text
            Z_ID = GView.GetFocusedRowCellValue(colZ_ID)
            Z_POSSID = GView.GetFocusedRowCellValue(colZ_POSS_ID)
            ' Every row on screen with the same POSS_ID gets the new group ID and name. For
            ' example, if three rows share stay 40, all three change, even though only the focused
            ' row's Z_ID is sent below.
            For vr0 = 0 To GView.RowCount - 1
                If (GView.GetRowCellValue(vr0, colZ_POSS_ID) = Z_POSSID) Then
                    GView.SetRowCellValue(vr0, col_POSS_GRUPAID, naGrupa)
                    GView.SetRowCellValue(vr0, col_POG_NAZIV, naNazivGrupe)
                End If
            Next

            'Update in DataBase
            Dim rm As New CloudHotel.CloudHotelClient()
            rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            rm.ClientCredentials.UserName.Password = gAutoLoginPassword
            rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

            Dim retVal As String = ""
            Try
                retVal = rm.Zurnal_PromjeniGrupu(gFirmaGUID, Z_ID, naGrupa)
                rm.Close()
                If (retVal <> "") Then
                    WarningMessage("retval:" & retVal)
                End If
            Catch ex As System.Net.WebException
                rm.Abort()
                GlobalServiceMessage("ArrivalForm-PromjeniUStatusFaktura", ex.ToString)
            Catch ex As Exception
                rm.Abort()
                WarningMessage(ex.ToString)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' One handler serves both the start and end date editors, so changing either date reloads the
    ''' grid for the whole range.
    ''' </summary>
    Private Sub cboDatum_EditValueChanged(sender As Object, e As System.EventArgs) Handles cboDatum.EditValueChanged, cboDODatum.EditValueChanged
        If Not IsLoading Then
            PopulateGC()
        End If
    End Sub


#Region "ComboOpcije..."

    Private Sub PopulateComboOpcije()
        ' Builds the options list. Each numeric ID is matched as a string in
        ' cboOpcije_EditValueChanged: 0 saves the layout, 1 deletes it, 2 opens column chooser, 3
        ' and 4 change the invoice ID for one row or all rows, and 5 opens the linking form.
        Dim myTable As New DataTable("Opcije")
        myTable.Columns.Add("ID", Type.GetType("System.Int16"))
        myTable.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim myRow As DataRow
        myRow = myTable.NewRow
        myRow("ID") = 0
        myRow("Naziv") = LR(61, -1)
        myTable.Rows.Add(myRow)
        myRow = myTable.NewRow
        myRow("ID") = 1
        myRow("Naziv") = LR(62, -1)
        myTable.Rows.Add(myRow)
        myRow = myTable.NewRow
        myRow("ID") = 2
        myRow("Naziv") = LR(138, -1)
        myTable.Rows.Add(myRow)
        myRow = myTable.NewRow
        myRow("ID") = 3
        myRow("Naziv") = "Promjena FakturaID (Tekući Zapis)"
        myTable.Rows.Add(myRow)
        myRow = myTable.NewRow
        myRow("ID") = 4
        myRow("Naziv") = "Promjena FakturaID (Svi Zapisi na Ekranu)"
        myTable.Rows.Add(myRow)
        myRow = myTable.NewRow
        myRow("ID") = 5
        myRow("Naziv") = "Povezivanje..."
        myTable.Rows.Add(myRow)
        cboOpcije.Properties.DataSource = myTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim col1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col1)

    End Sub

    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If IsLoading = True Then
            Exit Sub
        End If

        ' The combo works as a command menu. A selection runs its action, and the value is then
        ' cleared at the end.
        Dim MyValue = cboOpcije.EditValue
        If MyValue Is Nothing Then
            ' Clearing EditValue at the end of this handler raises the event again with Nothing.
            ' That second call stops here, which also lets the same option be chosen again.
            Exit Sub
        End If

        Select Case MyValue.ToString
            Case "0"
                Me.SaveUserSettings()

            Case "1"
                Me.DeleteUserSettings()

            Case "2"
                ' Opens the column chooser at X = grid width and Y = grid top plus form top.
                GView.ColumnsCustomization(New System.Drawing.Point(GControl.Width, GControl.Top + Me.Top))

            Case "3"
                Zurnal_OznaciFaktura()

            Case "4"
                Zurnal_OznaciFakture()

            Case "5"
                Dim Fakture_Init As New HotelFakturePovezi()
                Fakture_Init.Owner = Me
                Fakture_Init.Show()

        End Select
        ' Resets the combo so that it shows no selection after every action.
        cboOpcije.EditValue = Nothing
    End Sub

    Private Sub Zurnal_OznaciFaktura()
        Dim Z_ID As Integer = GView.GetRowCellValue(GView.FocusedRowHandle, colZ_ID)
        ' Convert.ToString turns a DBNull or missing value into an empty string, which picks the
        ' prompt without a default below.
        Dim Z_FakturaID As String = Convert.ToString(GView.GetRowCellValue(GView.FocusedRowHandle, col_Z_FAKTURA_ID))
        Dim FakturaID As String
        If (String.IsNullOrEmpty(Z_FakturaID)) Then
            ' InputBox returns an empty string on Cancel, so cancelling and entering nothing both
            ' skip the service call.
            FakturaID = InputBox("Unesite broj FakturaID", "lorneTra-EDI")
        Else
            FakturaID = InputBox("Izmjenite broj FakturaID", "lorneTra-EDI", Z_FakturaID)
        End If
        If (Not (String.IsNullOrEmpty(FakturaID))) Then
            Dim rm As New CloudHotel.CloudHotelClient()
            rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            rm.ClientCredentials.UserName.Password = gAutoLoginPassword
            rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

            Dim retVal As String = ""
            Try
                retVal = rm.Zurnal_PromjeniStatusFaktura(gFirmaGUID, Z_ID, FakturaID)
                rm.Close()
                If (retVal <> "") Then
                    WarningMessage("retval:" & retVal)
                    Exit Sub
                End If
            Catch ex As System.Net.WebException
                rm.Abort()
                GlobalServiceMessage("ArrivalForm-PromjeniUStatusFaktura", ex.ToString)
                Exit Sub
            Catch ex As Exception
                rm.Abort()
                WarningMessage(ex.ToString)
                Exit Sub
            End Try

            ' The grid is reloaded only when the service returned an empty string. Errors and
            ' exceptions leave it as it was.
            PopulateGC()

        End If
    End Sub

    Private Sub Zurnal_OznaciFakture()
        Dim strLines As String = ""
        Dim q As Integer = 0
        ' Collects the Z_ID of every row currently in the view into a comma-separated list, for
        ' example 12,15,20. Rows hidden by a filter are not included.
        For q = 0 To GView.RowCount - 1
            If (strLines = "") Then
                strLines = GView.GetRowCellValue(q, colZ_ID)
            Else
                strLines = strLines & "," & GView.GetRowCellValue(q, colZ_ID)
            End If
        Next

        ' The focused row's invoice ID becomes the default in the prompt, even though the new
        ' value is applied to every listed row.
        Dim currentFakturaID As String = Convert.ToString(GView.GetRowCellValue(GView.FocusedRowHandle, col_Z_FAKTURA_ID))

        ' The confirmation comes before the input prompt, so answering No ends the method without
        ' asking for an ID.
        ShowYesNo("Budite pažljivi. Status će se promijeniti za sve zapise na ekranu. Da li ste sigurni da želite nastaviti?", "", "POTVRDA", False)
        If (gYesNo = ENUM_YES_NO.NO) Then
            Exit Sub
        End If

        Dim FakturaID As String
        If (String.IsNullOrEmpty(currentFakturaID)) Then
            FakturaID = InputBox("Unesite broj FakturaID", "lorneTra-EDI")
        Else
            FakturaID = InputBox("Izmjenite broj FakturaID", "lorneTra-EDI", currentFakturaID)
        End If
        If (Not (String.IsNullOrEmpty(FakturaID))) Then
            Dim rm As New CloudHotel.CloudHotelClient()
            rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            rm.ClientCredentials.UserName.Password = gAutoLoginPassword
            rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

            Dim retVal As String = ""
            Try
                ' Sends the whole list in one call. Any non-empty return is shown, and the refresh
                ' below is skipped.
                retVal = rm.Zurnal_PromjeniStatusVišeFaktura(gFirmaGUID, strLines, FakturaID)
                rm.Close()
                If (retVal <> "") Then
                    WarningMessage("retval:" & retVal)
                    Exit Sub
                End If
            Catch ex As System.Net.WebException
                rm.Abort()
                GlobalServiceMessage("ArrivalForm-PromjeniUStatusFakture", ex.ToString)
                Exit Sub
            Catch ex As Exception
                rm.Abort()
                WarningMessage(ex.ToString)
                Exit Sub
            End Try

            PopulateGC()

        End If

    End Sub

#End Region

#Region "SaveUserSettings..."

    Private Sub LoadUserSettings()
        ' The layout and the window size and position are restored only when the layout file
        ' exists. Deleting the file therefore also makes the form open with its default size.
        If System.IO.File.Exists(putDoXML) = True Then
            ' Makes the grid create its view and columns first, so RestoreLayoutFromXml has
            ' columns to apply the saved settings to.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' Settings are looked up by the key UserID|FormName|Name. A missing key or a bad
                ' value raises an exception that the empty Catch discards, which leaves the
                ' designer's defaults in place.
                Me.StartPosition = GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' The column filter is cleared before saving so it is not stored in the layout. This also
        ' removes the filter from the grid on screen.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)

        ' A new settings object is created for each value. Each one is saved under the same key
        ' format that LoadUserSettings reads.
        Dim u As New classUserSettings(GetUser().UserID, Me.Name.ToString)

        u.SettingName = "Size"
        u.Value1 = Me.ClientSize.Width
        u.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(u, GetUser().UserID & "|" & Me.Name.ToString & "|Size")

        u = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        u.SettingName = "Location"
        u.Value1 = Me.Location.X
        u.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(u, GetUser().UserID & "|" & Me.Name.ToString & "|Location")

        u = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        u.SettingName = "StartUp"
        ' The value 0 is FormStartPosition.Manual. When it is restored, the saved Location is
        ' honored.
        u.Value1 = 0
        u.Value2 = 0
        GetUser().UserSettings.Save(u, GetUser().UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) = True Then
            ' Only the layout file is removed. Closing the form afterwards means that the next
            ' time it opens, it uses the designer layout and size, because LoadUserSettings skips
            ' everything when the file is missing.
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

#End Region

#Region "GumbiLista..."

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("Izlaz")
        Me.Close()

    End Sub

    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        ' A new entry is always opened as source 2 with no stay and ID -1. ExtraCallBack reloads
        ' this grid when the editor reports back.
        myZ_ID = -1
        SetHourGlass(True)
        Dim NewForm As New ExtraSingle()
        NewForm.Owner = Me
        NewForm.myVrsta = 2
        NewForm.myLockedVrsta = True
        NewForm.myPOSS_ID = -1
        NewForm.myZ_ID = -1
        NewForm.myCallback = AddressOf ExtraCallBack
        NewForm.Show()
    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrin_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Dim key As Keys = e.KeyCode
        Select Case key
            ' Enter edits the focused row, and Delete deletes it. Both go through the same guards
            ' as the buttons.
            Case Keys.Return
                Izmjeni()

            Case Keys.Delete
                Brisi()
                Exit Sub

        End Select

    End Sub

    Private Sub GView_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GView.RowCellStyle
        ' Negative handles, such as group rows, keep their default look. Only data cells in the
        ' debit and credit columns are shaded.
        If e.RowHandle < 0 Then
        Else
            Select Case e.Column.FieldName
                Case "Z_DUGUJE"
                    e.Appearance.BackColor = Color.LightGray
                Case "Z_POTRAZUJE"
                    e.Appearance.BackColor = Color.LightGray
            End Select

        End If
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' A double left click opens the editor only on a data row, since negative handles are not
        ' data rows.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If Not e.RowHandle < 0 Then
                Izmjeni()
            End If
        End If
    End Sub

#End Region

#Region "Izmjeni..."

    Private Sub Printaj()
        ' The three strings in each array fill the left, center and right parts of the page header
        ' or footer.
        Dim detail1 As String = "Line.System - " & GetFirma().FirmaIme
        Dim detail2 As String = Me.Text & " " & cboDatum.EditValue & " " & cboDODatum.EditValue
        Dim detail3 As String = ""
        Dim footer1 As String = My.Application.Info.Copyright
        ' A DevExpress page-info placeholder that the printing system replaces with the current
        ' and total page numbers.
        Dim footer2 As String = "[Page # of Pages #]"
        Dim footer3 As String = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        If (GetFirma().DatumNaDokumentima = True) Then
            ' The footer holds the user's first name, the first letter of the surname and a
            ' period. The current date and time are added when the firm setting asks for dates on
            ' documents.
            footer3 = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now()
        Else
            footer3 = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If

        Dim link As DevExpress.XtraPrinting.PrintableComponentLink
        link = PrintableComponentLink1

        Dim pageHeaderFooter As DevExpress.XtraPrinting.PageHeaderFooter
        pageHeaderFooter = TryCast(link.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        ' The link component is reused on each print, so the old header and footer content is
        ' cleared before the new strings are added.
        pageHeaderFooter.Header.Content.Clear()
        pageHeaderFooter.Footer.Content.Clear()

        pageHeaderFooter.Header.Content.AddRange(New String() {detail1, detail2, detail3})
        pageHeaderFooter.Footer.Content.AddRange(New String() {footer1, footer2, footer3})

        link.CreateDocument()
        link.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    Private Sub print_Zurnal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles print_Zurnal.ItemClick
        ' The handlers pass -1 for the whole journal, or 0 to 3 for one source. The report
        ' receives only the start date, not the end date.
        PrintajZurnal(-1)
    End Sub

    Private Sub print_Boravci_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles print_Boravci.ItemClick
        PrintajZurnal(0)
    End Sub

    Private Sub print_Maloprodaja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles print_Maloprodaja.ItemClick
        PrintajZurnal(1)
    End Sub

    Private Sub print_Extra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles print_Extra.ItemClick
        PrintajZurnal(2)
    End Sub

    Private Sub print_Blagajna_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles print_Blagajna.ItemClick
        PrintajZurnal(3)
    End Sub

    Private Sub PrintajZurnal(ByVal Source As Integer)
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New HotelZurnalReport(cboDatum.EditValue, Source)
        Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(myReport)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then
            Exit Sub
        End If

        ' Negative handles, meaning no focus or group and special rows, leave without opening the
        ' editor.
        If GView.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim ID As String = GView.GetRowCellValue(GView.FocusedRowHandle, colZ_ID)
        Dim Source As Integer = GView.GetRowCellValue(GView.FocusedRowHandle, colZ_SOURCE)

        ' Sources 0 and 1 are refused with a message. Higher sources are opened in ExtraSingle,
        ' locked to the row's own source.
        If (Source <= 1) Then
            MsgBox("Ne možete mjenjati Boravke i Maloprodaje jer ih automatski kreira servis Žurnala!")
            Exit Sub
        End If

        SetHourGlass(True)
        Dim NewForm As New ExtraSingle()
        NewForm.Owner = Me
        NewForm.myVrsta = Source
        NewForm.myLockedVrsta = True
        NewForm.myZ_ID = ID
        NewForm.myCallback = AddressOf ExtraCallBack
        NewForm.Show()

    End Sub

    Private Sub ExtraCallBack()
        PopulateGC()
    End Sub

#End Region

#Region "Brisi..."

    ''' <summary>
    ''' A row with an empty Z_ID is removed from the bound table only. A row with an ID is first
    ''' confirmed and deleted through the service, and it is removed locally only if the call does
    ''' not throw.
    ''' </summary>
    Private Sub Brisi()
        Dim Z_ID As String
        Dim vr0 As Integer = 0

        If btnBrisi.Enabled = False Then
            Exit Sub
        End If

        If (GView.FocusedRowHandle = Int32.MinValue Or GView.FocusedRowHandle = -2147483646) Then
            Exit Sub
        End If

        Z_ID = GView.GetRowCellValue(GView.FocusedRowHandle, colZ_ID)
        If Z_ID = "" Then
            vr0 = GView.FocusedRowHandle
            ' GControl.DataSource is the DataTable bound in PopulateGC, so the row is removed by
            ' late binding without a reload.
            GControl.DataSource.Rows.Remove(GView.GetDataRow(vr0))
            ' Focus moves to the row above the deleted one. For example, deleting handle 5 focuses
            ' 4. Deleting handle 0 leaves the focus to the grid.
            If (vr0 > 0) And (GView.RowCount > 0) Then
                GView.ClearSelection()
                GView.SelectRow(vr0 - 1)
                GView.FocusedRowHandle = vr0 - 1
            End If
        Else

            ShowYesNo(LR(2362, -1) & " " & Z_ID & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colZ_OPIS), "", LR(21, -1), False)
            ' Any answer other than No continues with the deletion.
            If gYesNo <> ENUM_YES_NO.NO Then

                'brisem
                vr0 = GView.FocusedRowHandle
                'Brisanje iz BAze
                Dim rm As New CloudHotel.CloudHotelClient()
                rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                rm.ClientCredentials.UserName.Password = gAutoLoginPassword
                rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

                Try
                    rm.Zurnal_Brisi(gFirmaGUID, Z_ID)
                    rm.Close()
                Catch ex As System.Net.WebException
                    rm.Abort()
                    GlobalServiceMessage("HotelZurnalForm-Brisi", ex.ToString)
                    Exit Sub
                Catch ex As Exception
                    rm.Abort()
                    WarningMessage(ex.ToString)
                    Exit Sub
                End Try

                ' The same local removal and focus move as the unsaved-row branch, done only after
                ' the service call returns without an exception.
                GControl.DataSource.Rows.Remove(GView.GetDataRow(vr0))
                If (vr0 > 0) And (GView.RowCount > 0) Then
                    GView.ClearSelection()
                    GView.SelectRow(vr0 - 1)
                    GView.FocusedRowHandle = vr0 - 1
                End If
            End If
        End If
    End Sub

#End Region

#Region "FolioSaldo..."

    Private Sub cm_Folio_Gost_Click(sender As Object, e As EventArgs) Handles cm_Folio_Gost.Click
        Folio(0)
    End Sub

    Private Sub cm_Folio_Grupa_Click(sender As Object, e As EventArgs) Handles cm_Folio_Grupa.Click
        Folio(1)
    End Sub

    Private Sub cm_Folio_Firma_Click(sender As Object, e As EventArgs) Handles cm_Folio_Firma.Click
        Folio(2)
    End Sub

    Private Sub cm_Folio_Agencija_Click(sender As Object, e As EventArgs) Handles cm_Folio_Agencija.Click
        Folio(3)
    End Sub

    Private Sub cm_Folio_Soba_Click(sender As Object, e As EventArgs) Handles cm_Folio_Soba.Click
        Folio(4)
    End Sub

    ''' <summary>
    ''' Vrsta 0 to 4 chooses which ID of the focused row is sent: guest, group, firm, agency or
    ''' room. The other parameters keep their defaults of an empty string or 0.
    ''' </summary>
    Private Sub Folio(ByVal Vrsta As Int16)
        Dim pGostID As String = ""
        Dim pGrupaID As Integer = 0
        Dim pFirmaID As String = ""
        Dim pAgencijaID As String = ""
        Dim pSobaID As Integer = 0

        Select Case Vrsta
            Case 0
                pGostID = GView.GetFocusedRowCellValue(col_POSS_OSOBAID)
            Case 1
                pGrupaID = GView.GetFocusedRowCellValue(col_POSS_GRUPAID)
            Case 2
                pFirmaID = GView.GetFocusedRowCellValue(col_POSS_FIRMAID)
            Case 3
                pAgencijaID = GView.GetFocusedRowCellValue(col_POSS_AGENCIJAID)
            Case 4
                pSobaID = GView.GetFocusedRowCellValue(col_POSS_SOB_ID)
        End Select

        Dim pStr As String = ""
        Dim rm As New CloudHotel.CloudHotelClient()
        rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        rm.ClientCredentials.UserName.Password = gAutoLoginPassword
        rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            pStr = rm.Folio_SaldoKonta(gFirmaGUID, gHotel_ObjekatID, Vrsta, pGostID, pGrupaID, pFirmaID, pAgencijaID, pSobaID)
            rm.Close()
        Catch ex As System.Net.WebException
            rm.Abort()
            GlobalServiceMessage("HotelZurnalForm-Folio", ex.ToString)
            Exit Sub
        Catch ex As Exception
            rm.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' The service's balance text is shown as it was returned, including an empty string.
        MsgBox(pStr)

    End Sub

#End Region

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click
        NoviZurnal()
    End Sub

    Private Sub popup_NaviDan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popup_RefreshZurnalA.ItemClick
        NoviZurnal()
    End Sub

    Private Sub NoviZurnal()
        ' The journal is rebuilt for the start date only, and the time is stripped the same way as
        ' in PopulateGC.
        Dim Datum As Date = FormatDateTime(CType(cboDatum.EditValue, Date), 2)
        If GView.RowCount > 0 Then
            ' A non-empty VN in the first row is taken to mean the listed journal has already been
            ' posted, and an extra confirmation is asked for.
            If (Not (NullToPrazno(GView.GetRowCellValue(0, colZ_VN)) = "")) Then
                ShowYesNo("Ovaj žurnal je već knjižen u Glavnu Knjigu.", "Da li ste sigurni da želite nastaviti?", "POTVRDA", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    Exit Sub
                End If
            End If
        End If

        ' A second confirmation is always shown. Its text states that existing records for the day
        ' are deleted first, except for the two listed kinds.
        ShowYesNo("Ova opcija će osježiti žurnal na odabrani dan (" & FormatDateTime(Datum, 2) & "). Svi zapisi u žurnalu na ovaj dan će biti prethodno obrisani (osim Extra i Blagajne).", "Da li ste sigurni da želite nastaviti?", "POTVRDA", False)
        If (gYesNo = ENUM_YES_NO.NO) Then
            Exit Sub
        End If

        Dim pStr As String = ""
        Dim rm As New CloudHotel.CloudHotelClient()
        rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        rm.ClientCredentials.UserName.Password = gAutoLoginPassword
        rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' The storage ID is converted with CInt. A non-empty return is shown as a warning, and
            ' the grid is not reloaded.
            pStr = rm.Zurnal_KreirajZaDan(gFirmaGUID, gHotel_ObjekatID, Datum, CInt(gHotel_SkladisteID))
            rm.Close()
            If (pStr <> "") Then
                WarningMessage(pStr)
                Exit Sub
            End If
        Catch ex As System.Net.WebException
            rm.Abort()
            GlobalServiceMessage("HotelZurnalForm-popup_NaviDan", ex.ToString)
            Exit Sub
        Catch ex As Exception
            rm.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        PopulateGC()
    End Sub

    Private Sub popup_Knjizi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popup_KnjiziA.ItemClick

        ' With an empty grid there is nothing to post, so no form opens.
        If (GView.RowCount = 0) Then
            Exit Sub
        End If

        If (Not (NullToPrazno(GView.GetRowCellValue(0, colZ_VN)) = "")) Then
            ShowYesNo("Ovaj žurnal je već knjižen u Glavnu Knjigu.", "Da li ste sigurni da želite nastaviti?", "POTVRDA", False)
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If
        End If

        Dim NewForm As New HotelZurnalKnjizi()
        NewForm.myDatum = cboDatum.EditValue
        NewForm.Owner = Me
        NewForm.myCallback = AddressOf ZurnalKnjiziCallBack
        ' The focused row's VN and order, when present, become the defaults in the posting form.
        ' Otherwise that form's own defaults stay.
        If (Not (NullToPrazno(GView.GetFocusedRowCellValue(colZ_VN)) = "")) Then
            NewForm.defVN = GView.GetFocusedRowCellValue(colZ_VN)
        End If
        If (Not (NullToPrazno(GView.GetFocusedRowCellValue(colZ_NALOG)) = "")) Then
            NewForm.defNalog = GView.GetFocusedRowCellValue(colZ_NALOG)
        End If
        NewForm.Show()

    End Sub

    ''' <summary>
    ''' Called by HotelZurnalKnjizi to reload the grid so the posting results become visible.
    ''' </summary>
    Private Sub ZurnalKnjiziCallBack()
        PopulateGC()
    End Sub

End Class
