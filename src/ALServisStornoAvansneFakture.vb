''' <summary>
''' Lists advance invoices fetched from the cloud service in a grid and creates a reversing invoice,
''' dated on the chosen day, for each selected one. The constructor restores the grid layout and
''' window placement. Load then sets captions, fills the grid and the option lookup, and defaults
''' the date. The create button runs Kreiraj_Local. For each selected data row it copies the
''' original header with a negated value, a new number and a shifted due date, saves it, copies its
''' items, and marks the original as reversed. Kreiraj instead sends the ID list to one service call
''' and then reopens the invoice list form.
''' </summary>
Public Class ALServisStornoAvansneFakture
    Friend myFaktureUsluga As Boolean = True
    Private isLoading As Boolean = True
    ''' <summary>
    ''' One fixed file name per Windows profile, so every application user on that profile shares
    ''' this grid layout, while size and location are keyed by the application user ID.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ALServisStornoAvansneFakture_GV.xml"
    ''' <summary>
    ''' Declared without a type, so it is an Object evaluated at construction; Kreiraj_Local
    ''' restores the title to this value after showing progress.
    ''' </summary>
    Private myTitle = LR(214) & " - Storno " & LR(2545)

    Private Sub ALServisStornoAvansneFakture_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True

        Call Resursi()

        Call PopulateDG()
        Call PopulateComboOpcije()
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

        isLoading = False
    End Sub

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Runs here, after InitializeComponent, because it needs GControl and GView to exist; it
        ' also runs before Load, so the saved layout is applied before PopulateDG binds data.
        Me.LoadUserSettings()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Resursi()
        Me.Text = myTitle
        btnIzlaz.Text = LR(56) ' iZLAZ <Escape>
        btnKreiraj.Text = LR(508) & " >" ' OK DUGME

        colRMZ_ID.Caption = "ID"
        colRMZ_DOK.Caption = LR(451) ' DOK
        colRMZ_DATDOK.Caption = LR(445) ' DATDOK
        colRMZ_PARTNER.Caption = LR(495) ' PARTNER
        colP_NAZIV.Caption = LR(336) ' PAR NAZIV
        colRMZ_OBRJED.Caption = LR(320) ' OBRJED
        colRMZ_VN.Caption = LR(171) ' VN
        colRMZ_NALOG.Caption = LR(489) ' NALOG
        colRMZ_DATNALOG.Caption = LR(443) ' DATNALOG
        colIZNOS.Caption = LR(709) ' Iznos

        lblDatum.Text = LR(800) & ":" ' Datum kreiranja 
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    Private Sub PopulateDG()
        Dim clouserviceAVZ As New CloudAlati.CloudAlatiClient
        clouserviceAVZ.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clouserviceAVZ.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address set here replaces whatever address the client was configured with.
        clouserviceAVZ.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim DS As New DataSet("Grid")

        Try
            DS = clouserviceAVZ.Servis_Strono_Avansne_Fakture_PopulateDG(gFirmaGUID)
            ' Close is called only on success; the Catch uses Abort, because a faulted channel
            ' cannot be closed normally and Close would throw again.
            clouserviceAVZ.Close()
            ' Only the first table is bound; a result without tables throws here and ends in the
            ' warning below.
            GControl.DataSource = DS.Tables(0)
        Catch ex As Exception
            clouserviceAVZ.Abort()
            Call WarningMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds an in-memory lookup with two choices, ID 0 and ID 1, captioned by LR(61) and LR(62);
    ''' the editor displays Naziv and stores ID.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim mydt As New DataTable("Opcije")
        mydt.Columns.Add("ID", Type.GetType("System.Int16"))
        mydt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim newrow As DataRow
        newrow = mydt.NewRow
        newrow.Item("ID") = 0
        newrow.Item("Naziv") = LR(61)
        mydt.Rows.Add(newrow)

        newrow = mydt.NewRow
        newrow.Item("ID") = 1
        newrow.Item("Naziv") = LR(62)
        mydt.Rows.Add(newrow)

        cboOpcije.Properties.DataSource = mydt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim cf As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(cf)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

    End Sub

#Region "User Settings"

    Private Sub LoadUserSettings()
        ' Placement settings are read only when the layout file exists, so a first-time user gets
        ' designer defaults for both.
        If IO.File.Exists(putDoXML) Then
            ' Forces the grid to create its view and columns so the XML layout has something to
            ' apply to.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' A missing key or bad conversion drops into the empty Catch and keeps whatever was
            ' assigned before the failing statement, e.g. StartPosition restored but size left at
            ' the default.
            Try
                ' Keys have the form "UserID|FormName|Setting", the same form SaveUserSettings
                ' writes.
                Me.StartPosition = CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1, Integer)
                Me.ClientSize = New Size(CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, Integer), CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2, Integer))

                Me.Location = New Point(CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, Integer), CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2, Integer))
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)


        Dim xxx As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        xxx.SettingName = "Size"
        xxx.Value1 = Me.ClientSize.Width
        xxx.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(xxx, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        xxx = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        xxx.SettingName = "Location"
        xxx.Value1 = Me.Location.X
        xxx.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(xxx, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        ' StartUp is saved as 0, which is FormStartPosition.Manual, so the saved Location is
        ' honoured on the next load.
        xxx = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        xxx.SettingName = "StartUp"
        xxx.Value1 = 0
        xxx.Value2 = 0
        GetUser.UserSettings.Save(xxx, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        ' Deleting only the layout file is enough to reset placement too, because LoadUserSettings
        ' reads the stored settings only when this file exists.
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

#End Region

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        Kreiraj_Local()
    End Sub

    Private Sub Kreiraj()
        ' An empty date editor falls back to today before the date is converted with CDate below.
        If deDatum.Text = "" Then deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

        Dim oRow As DataRow

        Dim sbID As New Text.StringBuilder
        Dim strLista As String = ""

        Dim ID As Integer

        ' Collects RMZ_ID of selected data rows into a comma-separated list, skipping group rows;
        ' rows with IDs 15 and 22 give "15,22".
        For idx As Integer = 0 To GView.GetSelectedRows.Length - 1
            ID = GView.GetSelectedRows(idx)
            If Not GView.IsGroupRow(ID) Then
                oRow = GView.GetDataRow(GView.GetSelectedRows(idx))

                If sbID.Length = 0 Then
                    sbID.Append(oRow.Item("RMZ_ID"))
                Else
                    sbID.Append("," & oRow.Item("RMZ_ID"))
                End If

            End If
        Next
        strLista = sbID.ToString
        sbID.Clear()

        If strLista = "" Then
            Call WarningMessage(LR(175)) ' Greska, pogresna lista...
            Exit Sub
        End If

        Dim clouserviceAVZ As New CloudAlati.CloudAlatiClient
        clouserviceAVZ.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clouserviceAVZ.ClientCredentials.UserName.Password = gAutoLoginPassword
        clouserviceAVZ.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim vSTRdoB As String = ""

        Dim uzNacinPlacanja As Integer = classNaciniPlacanja.VratiDefaultNacinPlacanjaID(VrsteSkladista.VeleprodajnoSkladiste)

        Try
            ' An empty return means success; any other text is shown as a warning and the form
            ' stays open.
            vSTRdoB = clouserviceAVZ.Servis_Storno_Avansne_Fakture_Kreiraj_FU(gFirmaGUID, CDate(deDatum.EditValue), strLista)
            clouserviceAVZ.Close()
            If vSTRdoB <> "" Then
                Call WarningMessage(vSTRdoB)
                Exit Sub
            End If
        Catch ex As Exception
            Call WarningMessage(ex.Message)
            Exit Sub
        End Try

        ' This form closes first. Then any open FUFaktureForm default instance is closed, with
        ' errors ignored, and a fresh one is opened as an MDI child for wholesale invoices.
        Me.Close()
        Try
            FUFaktureForm.Close()
        Catch
        End Try

        Dim frm As New FUFaktureForm
        frm.MdiParent = fmain
        frm.VrstaDokumenta = VrsteDokumenata.VeleprodajneFakture
        frm.Show()
    End Sub

    Private Sub Kreiraj_Local()
        ' The wait cursor is reset before every early exit and at the end, so it never stays on
        ' after a warning.
        Cursor.Current = Cursors.WaitCursor
        If deDatum.Text = "" Then deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

        Dim oRow As DataRow

        Dim sbID As New Text.StringBuilder

        Dim ID As Integer = 0

        ' This first pass only checks that at least one data row is selected, so nothing is saved
        ' when the selection holds only group rows.
        For idx As Integer = 0 To GView.GetSelectedRows.Length - 1
            ID = GView.GetSelectedRows(idx)
            If Not GView.IsGroupRow(ID) Then
                oRow = GView.GetDataRow(GView.GetSelectedRows(idx))

                If sbID.Length = 0 Then
                    sbID.Append(oRow.Item("RMZ_ID"))
                Else
                    sbID.Append("," & oRow.Item("RMZ_ID"))
                End If

            End If
        Next
        Dim strLista As String = sbID.ToString
        sbID.Clear()

        If strLista = "" Then
            Cursor.Current = Cursors.Default
            Call WarningMessage(LR(175)) ' Greska, pogresna lista...
            Exit Sub
        End If

        Dim vSTRdoB As String = String.Empty
        Dim newRNID As Integer = 0
        Dim newRMZID As Integer
        Dim RMZrow As classRMZag
        Dim n_RMZ_DPO As Date
        Dim n_RMZ_DOK As String
        Dim n_RMS_IZNOST As Decimal
        Dim n_RMS_KOLIC As Decimal
        Dim n_Datum As Date

        Dim n_SKLNaziv As String = ""
        Dim n_OBRJEDNaziv As String = ""
        Dim n_PARTNERNaziv As String = ""
        Dim n_KONTOPARNaziv As String = ""

        Dim dbPartnerID As String = ""
        Dim n_PARTNERID As String = ""
        Dim n_PAR_TIP As String = ""

        ' Each original invoice is handled on its own. A failure exits the sub, leaving earlier
        ' rows already created and marked, and the form still open.
        For idx As Integer = 0 To GView.GetSelectedRows.Length - 1
            If GView.IsGroupRow(GView.GetSelectedRows(idx)) Then Continue For
            oRow = GView.GetDataRow(GView.GetSelectedRows(idx))

            ' Partner name and type come from the partner record named in the grid row and end up
            ' in the F13 and F44 display fields.
            dbPartnerID = oRow.Item("RMZ_PARTNER")
            Dim oPartner As New classPartneri(dbPartnerID)
            n_PARTNERNaziv = oPartner.Naziv
            n_PAR_TIP = oPartner.TipPartnera
            oPartner.Dispose()

            ' The header is reloaded by ID rather than built from the grid's columns, so every
            ' field not overwritten below keeps the original's value.
            RMZrow = New classRMZag(oRow.Item("RMZ_ID"))

            ' UMANJENO DA BI PRIKAZAO NEGATIVAN BROJ AKO JE POTREBNO
            Dim dbDPO_diff As Long = DateDiff(DateInterval.Day, RMZrow.P04_RMZ_DATDOK, RMZrow.P17_RMZ_DPO)
            n_PARTNERID = RMZrow.P13_RMZ_PARTNER
            n_Datum = CDate(deDatum.EditValue)

            ' The number is taken for the year chosen in deDatum.
            n_RMZ_DOK = RMZrow.DajMiNoviBrojFakture(RMZrow.P02_RMZ_SKLADISTE, Year(n_Datum), RMZrow.P09_RMZ_VD, False, "")
            ' Keeps the original payment term. If the original was due 30 days after its document
            ' date, the difference is 30 and the reversal is due 30 days after n_Datum; a negative
            ' difference carries over the same way.
            n_RMZ_DPO = DateAdd(DateInterval.Day, dbDPO_diff, n_Datum)

            ' Handed to SnimiStaPrekoCopy as its quantity argument when the items are copied.
            n_RMS_KOLIC = -1
            n_OBRJEDNaziv = CStr(classObrJed.GetObrJed(RMZrow.P08_RMZ_OBRJED).Item("OJ_NAZIV"))
            Dim oKonto As New classKonta(RMZrow.P14_RMZ_KONTOPAR)
            n_KONTOPARNaziv = oKonto.NazivKonta
            oKonto.Dispose()


            With RMZrow
                ' Koristeno samo ako je Copy
                newRNID = oRow.Item("RMZ_ID")

                ' These assignments turn the loaded header into the new record in place; its ID is
                ' replaced only after the save below.
                .P17_RMZ_DPO = n_RMZ_DPO

                .P04_RMZ_DATDOK = n_Datum
                .P03_RMZ_DOK = n_RMZ_DOK


                .P10_RMZ_PodVD = "Avansna faktura"
                .P11_RMZ_OTAC_ID = -14
                .P05_RMZ_VN = ""
                .P06_RMZ_NALOG = ""
                .P07_RMZ_DATNALOG = #12:00:00 AM#
                n_RMS_IZNOST = .P19_RMZ_STATVRIJEDNOST
                ' A value of 1200 becomes -1200, so the reversal offsets the original.
                .P19_RMZ_STATVRIJEDNOST = -n_RMS_IZNOST

                .P24_RMZ_DOKPRATECI = n_RMZ_DOK
                .P25_RMZ_DATDOKPRATECI = n_Datum
                ' Must run before BF is cleared: RF receives the original BF, then BF is emptied.
                .P27_RMZ_RF = .P26_RMZ_BF
                .P26_RMZ_BF = ""

                .P41_RMZ_USERID = New Guid(GetUser.UserID)
                .P37_RMZ_KNJIZENO = False

                .P42_RMZ_ISPORUKA_NACIN = 0
                .P43_RMZ_ISPORUKA_STATUS = 0
                .P44_RMZ_ISPORUKA_BESPLATNA = True
                .P45_RMZ_ISPORUKA_BROJ = 1

                .P46_RMZ_TKM = ""

                .F02_SKL_NAZIV = n_SKLNaziv
                .F08_OBRJEDNaziv = n_OBRJEDNaziv
                .F13_PARTNERNaziv = n_PARTNERNaziv
                .F14_KONTOPARNaziv = n_KONTOPARNaziv
                .F15_PRIMALACNaziv = .P16_RMZ_PRIMALACOPIS

                .F44_TipPartnera = n_PAR_TIP
                ' P42 and P43 were set to 0 just above, so only the Case 0 branches run now; the
                ' other cases matter only if those assignments change.
                Select Case .P42_RMZ_ISPORUKA_NACIN
                    Case 0
                        .F42_IsporukaNacin = LR(1150)
                    Case 1
                        .F42_IsporukaNacin = LR(1151)
                    Case Else
                        .F42_IsporukaNacin = CStr(.P42_RMZ_ISPORUKA_NACIN)
                End Select
                Select Case .P43_RMZ_ISPORUKA_STATUS
                    Case 0
                        .F43_IsporukaStatus = CStr(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1152)
                    Case 1
                        .F43_IsporukaStatus = CStr(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1153)
                    Case 2
                        .F43_IsporukaStatus = CStr(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1154)
                    Case 3
                        .F43_IsporukaStatus = CStr(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(2343)
                    Case 4
                        .F43_IsporukaStatus = CStr(.P43_RMZ_ISPORUKA_STATUS) & "." & LR(1155)
                End Select
            End With


            ' A fresh NewInt value goes in as oldID with iTip 1. SnimiZagSync returns the ID the
            ' header was stored under, and that ID replaces P01 so the calls below refer to the
            ' saved record.
            newRMZID = NewInt()
            newRMZID = (New classRMSnimiZagAsync(True, RMZrow, "", "") With {.oldID = newRMZID, .iTip = 1, .pomocniDT = Nothing}).SnimiZagSync(vSTRdoB)

            RMZrow.P01_RMZ_ID = newRMZID

            ' Non-blank vSTRdoB is an error message; the loop stops before any items are copied
            ' for this header.
            If Not String.IsNullOrWhiteSpace(vSTRdoB) Then
                Cursor.Current = Cursors.Default
                Call WarningMessage(vSTRdoB)
                Exit Sub
            Else
                Dim snimi As New classRMSnimiStaAsync
                ' Copies the items from the original invoice ID to the new header ID, passing -1
                ' as the quantity.
                vSTRdoB = snimi.SnimiStaPrekoCopy(newRNID, newRMZID, n_RMS_KOLIC)
                If Not String.IsNullOrWhiteSpace(vSTRdoB) Then
                    Cursor.Current = Cursors.Default
                    Call WarningMessage(vSTRdoB)
                    Exit Sub
                End If
            End If

            ' The original is marked only after both its header and its items were saved, so a
            ' failure above leaves it unmarked.
            RMZrow.OznaciAvansnuFakturuStorniranom(oRow.Item("RMZ_ID"), newRMZID)

            RMZrow.Dispose()

            ' Shows the index of the selection being processed as progress; group rows are counted
            ' in that index too.
            Me.Text = myTitle & " - " & idx
        Next

        Cursor.Current = Cursors.Default
        Me.Text = myTitle
        Me.Close()
    End Sub

End Class
