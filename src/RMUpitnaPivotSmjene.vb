''' <summary>
''' Shows payment-method turnover for one selected warehouse or shop in a DevExpress pivot grid,
''' queried either by a date range or by a range of shift numbers. Refreshing the data calls a cloud
''' service and decodes the returned bytes as zipped or plain XML. It then adds partner display
''' names to each row before binding the table to the grid. Saved pivot layouts are listed, loaded,
''' saved and deleted through a second cloud service under report category 20. A local XML file
''' holds this user's own grid layout, and per-user settings hold the window size and position. The
''' isLoading flag keeps the change handlers quiet while controls are filled or set from code.
''' </summary>
Public Class RMUpitnaPivotSmjene
    ''' <summary>
    ''' Local file for this user's pivot layout. LoadUserSettings restores from it, SaveUserSettings
    ''' writes it and DeleteUserSettings removes it, and all three use this same path.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_PivotNacinPlacanja_PG.xml"

    ''' <summary>
    ''' Warehouse kind. It picks the help topic and filters the warehouse lookup, which is filled
    ''' during Load, so the creator must set it before the form is shown.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' The eight period labels are added to cboPeriodi in this order, so the combo index A..H
    ''' equals the case number 0..7 in DatumiPrijedlog_Vrati. Reordering this array changes which
    ''' date range each entry produces.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    ''' <summary>
    ''' Set while controls are filled or changed from code, so rgVrsta, cboPeriodi and cboOpcije
    ''' handlers do nothing in the meantime.
    ''' </summary>
    Dim isLoading As Boolean

    ''' <summary>
    ''' All setup runs under isLoading. Filling the combos and setting defaults therefore never
    ''' triggers a period change, a mode switch or a save or delete of user settings.
    ''' </summary>
    Private Sub RMUpitnaPivotSmjene_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateSkladista()
        PopulateCboPeriodi()
        PopulateLookupIzvjestaja()
        PopulateComboOpcije()

        ' Both dates start at today and the shift range starts at 1 to 1, so an immediate refresh
        ' queries only today, or only shift 1 in shift mode.
        deOdDatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        odSmjene.Text = "1"
        doSmjene.Text = "1"
        isLoading = False

    End Sub

    ''' <summary>
    ''' The saved grid layout and window geometry are applied here, before Load, so they are already
    ''' in place when the form first appears.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        LoadUserSettings()
    End Sub

    ''' <summary>
    ''' Opens the help topic that matches myVS. Other warehouse kinds open nothing. Cancelling the
    ''' event stops the form from entering its built-in context-help mode.
    ''' </summary>
    Private Sub KontniPlanForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(121324)
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(131525)
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv(1415027)
        End Select
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Sets localized captions through LR. Item 0 of rgVrsta is the date-range mode and item 1 is
    ''' the shift-range mode, which is the index every other method tests.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(3030, -1)
        lblSklad.Text = LR(1040, -1)
        colRMZ_PARTNER.Caption = LR(452, -1)
        colRMZ_SKLADISTE.Caption = LR(1041, -1)
        colSKL_NAZIV.Caption = LR(336, -1)
        colRMZ_POS_SMJENA.Caption = LR(2092, -1)
        colRMZ_DOK.Caption = LR(1522, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colNP_NAZIV.Caption = LR(1271, -1)
        colMPV.Caption = LR(709, -1)
        colRMZ_UPLATA.Caption = LR(944, -1)
        colRMZ_PRIMALAC.Caption = LR(686, -1)
        colUserName.Caption = "Korisnik"
        colP_TIP.Caption = LR(257, -1)
        colOdgodjenoPlacanje.Caption = "Odgođeno plaćanje"
        rgVrsta.Properties.Items(0).Description = LR(607, -1)
        rgVrsta.Properties.Items(1).Description = LR(3029, -1)
        btnUcitaj.Text = LR(313, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisiIzvjestaj.Text = LR(159, 0)
        btnPrintaj.Text = LR(160, 0)
    End Sub


    ''' <summary>
    ''' Binds warehouses of kind myVS to the lookup, storing SKL_ID as the value and showing
    ''' SKL_NAZIV. The display column is added without clearing, which fits because this runs only
    ''' once from Load.
    ''' </summary>
    Private Sub PopulateSkladista()
        Dim dt As DataTable = classSklad.PopulateLookupSklad(myVS, -1)
        LookUpSkladista.Properties.DataSource = dt
        LookUpSkladista.Properties.ValueMember = "SKL_ID"
        LookUpSkladista.Properties.DisplayMember = "SKL_NAZIV"

        Dim ci As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladista.Properties.Columns.Add(ci)

        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Switches the filter editors between the two modes. In shift mode the shift boxes are moved
    ''' onto the date editors' positions so they occupy the same spot. btnUcitaj_Click repeats this
    ''' logic, so both places must change together.
    ''' </summary>
    Private Sub rgVrsta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgVrsta.SelectedIndexChanged
        If isLoading Then Exit Sub

        If rgVrsta.SelectedIndex = 0 Then
            lblOdDatuma.Text = LR(568, -1)
            lblDoDatuma.Text = LR(569, -1)
            deOdDatuma.Visible = True
            deDodatuma.Visible = True
            odSmjene.Visible = False
            doSmjene.Visible = False

        Else
            odSmjene.Location = New Point(deOdDatuma.Location.X, deOdDatuma.Location.Y)
            doSmjene.Location = New Point(deDodatuma.Location.X, deDodatuma.Location.Y)
            lblOdDatuma.Text = LR(1869, -1)
            lblDoDatuma.Text = LR(1870, -1)
            deOdDatuma.Visible = False
            deDodatuma.Visible = False
            odSmjene.Visible = True
            doSmjene.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Queries the service with the current filters, fills in partner names and binds the result to
    ''' the grid. Any failure during the query or the row processing is shown as a warning, and the
    ''' grid is then bound or cleared from whatever the DataSet holds.
    ''' </summary>
    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click

        ' Blank shift boxes become 1 so the CInt calls below have a number. Non-numeric text still
        ' throws, which ends up as a warning in the Catch.
        If String.IsNullOrWhiteSpace(odSmjene.Text) Then
            odSmjene.Text = "1"
        End If
        If String.IsNullOrWhiteSpace(doSmjene.Text) Then
            doSmjene.Text = "1"
        End If

        ' A warehouse must be chosen. Without one, the method returns before the cursor or the
        ' service client is touched.
        If LookUpSkladista.EditValue = Nothing Then
            WarningMessage("Odaberite skladište/prodavnicu!")
            Exit Sub
        End If

        SetHourGlass(True)

        ' A new client is built on every refresh, with credentials from the global auto-login
        ' values and the endpoint resolved by service name.
        Dim CS As CloudRMServisi2.CloudRMServisi2Client = New CloudRMServisi2.CloudRMServisi2Client()
        CS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Dim myCE As String = String.Empty
        Dim myPivotKontrola() As Byte
        Dim trebaUnzip As Boolean = False
        Dim ds As New DataSet("Grid")
        Dim smjena As Boolean = False
        Try
            ' Both ranges are always sent, and this flag tells the service whether to use the
            ' shift numbers (true) or the dates.
            If rgVrsta.SelectedIndex = 1 Then smjena = True

            ' trebaUnzip and myCE are filled by the service. The first says whether the bytes are
            ' compressed, and the second carries an error text that replaces any data.
            myPivotKontrola = CS.FaktureNaciniPlacanja_Pivotkontrola(gFirmaGUID, smjena, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), CInt(odSmjene.Text), CInt(doSmjene.Text), LookUpSkladista.EditValue, trebaUnzip, myCE)
            CS.Close()


            If Not String.IsNullOrEmpty(myCE) Then
                WarningMessage(myCE)
            ElseIf myPivotKontrola IsNot Nothing Then
                Dim MS As New IO.MemoryStream(myPivotKontrola)
                ' Compressed payloads are unpacked into a fresh DataSet by UnZip_MS_HDD. Plain
                ' payloads are read as XML into the empty "Grid" set.
                If trebaUnzip = True Then : ds = UnZip_MS_HDD(MS) : Else : ds.ReadXml(MS) : End If
                MS.Dispose()
            End If

            ' Adds two display columns, one per partner field. Each row gets a value below so the
            ' pivot can group by name instead of by id.
            ds.Tables(0).Columns.Add("Partner_Naziv", GetType(String))
            ds.Tables(0).Columns.Add("Primalac_Naziv", GetType(String))

            Dim i As Integer
            Dim p As classPartneri
            ' For each row, an empty RMZ_PARTNER or RMZ_PRIMALAC gives an empty name. A filled one
            ' is loaded through classPartneri and its Naziv is copied.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If ds.Tables(0).Rows(i).Item("RMZ_PARTNER").ToString <> "" Then
                    p = New classPartneri(ds.Tables(0).Rows(i).Item("RMZ_PARTNER"))
                    If p IsNot Nothing Then
                        ds.Tables(0).Rows(i).Item("Partner_Naziv") = p.Naziv
                    Else
                        ds.Tables(0).Rows(i).Item("Partner_Naziv") = ""
                    End If

                Else

                    ds.Tables(0).Rows(i).Item("Partner_Naziv") = ""
                End If

                If ds.Tables(0).Rows(i).Item("RMZ_PRIMALAC").ToString <> "" Then
                    p = New classPartneri(ds.Tables(0).Rows(i).Item("RMZ_PRIMALAC"))
                    If p IsNot Nothing Then
                        ds.Tables(0).Rows(i).Item("Primalac_Naziv") = p.Naziv
                    Else
                        ds.Tables(0).Rows(i).Item("Primalac_Naziv") = ""
                    End If
                Else

                    ds.Tables(0).Rows(i).Item("Primalac_Naziv") = ""
                End If

            Next

            ' Marks the added name values as original data, so the table reports no pending
            ' changes after the fill.
            ds.AcceptChanges()

        Catch ex As Exception
            CS.Abort()
            WarningMessage(ex.Message)
        End Try

        ' Binds table 0 when the DataSet has any table and otherwise clears the grid. This runs
        ' after the Try, so it also applies after a caught error.
        If ds.Tables.Count > 0 Then
            PG.DataSource = ds.Tables(0)
        Else
            PG.DataSource = Nothing
        End If

        ' Reached on both the success path and the caught-error path, so the wait cursor is always
        ' reset by this method.
        SetHourGlass(False)
    End Sub


    ''' <summary>
    ''' One handler for all four filter editors, so focusing any of them selects its whole content
    ''' for overtyping. The call on sender is late-bound.
    ''' </summary>
    Private Sub deOdDatuma_GotFocus(sender As Object, e As EventArgs) Handles deOdDatuma.GotFocus, deDodatuma.GotFocus, odSmjene.GotFocus, doSmjene.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Clears first and then adds the labels in array order, keeping each combo index aligned with
    ''' the period cases.
    ''' </summary>
    Private Sub PopulateCboPeriodi()

        cboPeriodi.Properties.Items.Clear()
        For Each s As String In nizPerioda
            cboPeriodi.Properties.Items.Add(s)
        Next


    End Sub

    ''' <summary>
    ''' Turns the chosen period index into start and end dates and then moves focus to the refresh
    ''' button. Only the date editors change, never the shift boxes.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isLoading Then Exit Sub

        Dim Vrijednost As Integer = cboPeriodi.SelectedIndex
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(Vrijednost, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(Vrijednost, 1), DateFormat.ShortDate)
        btnOsvjezi.Focus()
    End Sub

    ''' <summary>
    ''' Returns the start (Koji = 0) or end (any other Koji) of period MyIndex, relative to the
    ''' current month and year. Dates are built from day/month/year strings. An index outside 0..7,
    ''' such as -1 from an empty selection, matches no case and returns the default Date value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As DateTime

        Dim myOdDatuma As Date
        Dim myDoDatuma As Date
        Dim MyGodina As Integer = Year(Now)
        Dim MyTekuciMjesec As Integer = Month(Now)
        Dim MyFinalDatum As DateTime

        ' Example for case 2: in month 1 the month wraps to 12 and the year drops by one, so the
        ' range is the whole last month of the previous year.
        Select Case MyIndex
            Case 0  'Tekuci mjesec
                myOdDatuma = FormatDateTime("1/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                ' Month length is chosen by month number. April, June, September and November get
                ' 30 days. February gets 29 when the year divides by 4 and 28 otherwise. All other
                ' months get 31.
                Select Case MyTekuciMjesec
                    Case 4, 6, 9, 11
                        myDoDatuma = FormatDateTime("30/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                    Case 2
                        If (MyGodina Mod 4) = 0 Then
                            myDoDatuma = FormatDateTime("29/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                        Else
                            myDoDatuma = FormatDateTime("28/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        myDoDatuma = FormatDateTime("31/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                End Select
            ' From the first day of this year up to today.
            Case 1 'Ova godina
                myOdDatuma = "01/01/" & Year(Now)
                myOdDatuma = FormatDateTime(myOdDatuma, DateFormat.ShortDate)
                myDoDatuma = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2  'Prethodni mjesec
                If MyTekuciMjesec = 1 Then
                    MyTekuciMjesec = 12
                    MyGodina = MyGodina - 1
                Else
                    MyTekuciMjesec = MyTekuciMjesec - 1
                End If
                myOdDatuma = FormatDateTime("1/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                Select Case MyTekuciMjesec
                    Case 4, 6, 9, 11
                        myDoDatuma = FormatDateTime("30/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                    Case 2
                        If (MyGodina Mod 4) = 0 Then
                            myDoDatuma = FormatDateTime("29/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                        Else
                            myDoDatuma = FormatDateTime("28/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        myDoDatuma = FormatDateTime("31/" & MyTekuciMjesec & "/" & MyGodina, DateFormat.ShortDate)
                End Select

            ' The whole previous calendar year.
            Case 3  'prethodna godina
                myOdDatuma = FormatDateTime("1/1/" & MyGodina - 1, DateFormat.ShortDate)
                myDoDatuma = FormatDateTime("31/12/" & MyGodina - 1, DateFormat.ShortDate)
            ' From the fixed start date in the code up to today.
            Case 4  'sve poslovanje
                myOdDatuma = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                myDoDatuma = FormatDateTime(Now, DateFormat.ShortDate)
            ' From the same fixed start date to the end of the previous year.
            Case 5  'sve prije
                myOdDatuma = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                myDoDatuma = FormatDateTime("31/12/" & MyGodina - 1, DateFormat.ShortDate)
            ' The quarter that contains the current month. For example, month 5 gives 1/4 to 30/6
            ' of this year.
            Case 6  'Kvartali ove godine
                Select Case MyTekuciMjesec
                    Case 1, 2, 3
                        myOdDatuma = FormatDateTime("1/1/" & MyGodina, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("31/3/" & MyGodina, DateFormat.ShortDate)
                    Case 4, 5, 6
                        myOdDatuma = FormatDateTime("1/4/" & MyGodina, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("30/6/" & MyGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        myOdDatuma = FormatDateTime("1/7/" & MyGodina, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("30/9/" & MyGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        myOdDatuma = FormatDateTime("1/10/" & MyGodina, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("31/12/" & MyGodina, DateFormat.ShortDate)
                End Select
            ' The quarter before the current one. For example, month 2 gives 1/10 to 31/12 of the
            ' previous year, and month 8 gives 1/4 to 30/6 of this year.
            Case 7   'Kvartali Prosle godine
                Select Case MyTekuciMjesec
                    Case 1, 2, 3
                        myOdDatuma = FormatDateTime("1/10/" & MyGodina - 1, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("31/12/" & MyGodina - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        myOdDatuma = FormatDateTime("1/1/" & MyGodina, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("31/3/" & MyGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        myOdDatuma = FormatDateTime("1/4/" & MyGodina, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("30/6/" & MyGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        myOdDatuma = FormatDateTime("1/7/" & MyGodina, DateFormat.ShortDate)
                        myDoDatuma = FormatDateTime("30/9/" & MyGodina, DateFormat.ShortDate)
                End Select

        End Select

        If Koji = 0 Then
            DatumiPrijedlog_Vrati = myOdDatuma
        Else
            DatumiPrijedlog_Vrati = myDoDatuma
        End If

    End Function


    ''' <summary>
    ''' Saves the pivot layout as a report definition. With no real report selected (value 0 is the
    ''' placeholder row), the user names a new one, and an empty name cancels. Otherwise the
    ''' selected definition is overwritten under its current name.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim CS As LineWin.CloudCommon.CloudCommonClient = New LineWin.CloudCommon.CloudCommonClient()
        CS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))

        Dim myNazivIzvjestaja As String = ""
        Dim myStaId As Integer = 0
        If LookUpIzvjestaji.EditValue Is Nothing Or LookUpIzvjestaji.EditValue = 0 Then
            Dim input As String = InputBox("Unesite naziv novog izvještaja?", "lorneTra EDI")
            If input <> "" Then myNazivIzvjestaja = input
        Else
            myNazivIzvjestaja = LookUpIzvjestaji.Text
            myStaId = LookUpIzvjestaji.EditValue
        End If

        If myNazivIzvjestaja <> "" Then

            Dim myMS As New IO.MemoryStream

            PG.SaveLayoutToStream(myMS)
            myMS.Position = 0

            ' The layout bytes are sent together with the current rgVrsta mode, which is stored as
            ' the pivot kind, and category 20. Statistika_Combo lists the same category.
            Dim data() As Byte = myMS.ToArray()
            Try
                myStaId = CS.Statistika_Snimi(gFirmaGUID, myStaId, myNazivIzvjestaja, rgVrsta.EditValue, 20, data)
                CS.Close()
                OKMessage("Snimljeno!")
                ' Refreshing the lookup resets it to 0, so the id returned by the service is
                ' selected again afterwards.
                PopulateLookupIzvjestaja()
                LookUpIzvjestaji.EditValue = myStaId
            Catch ex As Exception
                GlobalServiceMessage("RMUpitnaPivotSmjena-Snimi", ex.ToString)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Restores a saved layout and its query mode into the grid. The data itself is not reloaded,
    ''' so the user still has to refresh.
    ''' </summary>
    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        Dim CS As LineWin.CloudCommon.CloudCommonClient = New LineWin.CloudCommon.CloudCommonClient()
        CS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))

        Dim myPivotVrsta As Short
        Dim mData() As Byte = Nothing
        Try
            If LookUpIzvjestaji.EditValue Is Nothing Or LookUpIzvjestaji.EditValue = 0 Then
                WarningMessage("Odaberite izvještaj!")
            Else


                ' myPivotVrsta is filled by the service with the mode that was saved together with
                ' the layout.
                mData = CS.Statistika_Load(gFirmaGUID, LookUpIzvjestaji.EditValue, myPivotVrsta)

                Dim myMS As New IO.MemoryStream(mData)

                CS.Close()

                myMS.Position = 0
                ' The grid must be initialized before RestoreLayoutFromStream can apply the layout
                ' to its fields.
                PG.ForceInitialize()
                PG.RestoreLayoutFromStream(myMS)

                ' Sets the mode without firing rgVrsta_SelectedIndexChanged. The same editor
                ' switch is then applied directly below.
                isLoading = True
                rgVrsta.SelectedIndex = myPivotVrsta
                isLoading = False

                If rgVrsta.SelectedIndex = 1 Then
                    odSmjene.Location = New Point(deOdDatuma.Location.X, deOdDatuma.Location.Y)
                    doSmjene.Location = New Point(deDodatuma.Location.X, deDodatuma.Location.Y)
                    lblOdDatuma.Text = LR(1869, -1)
                    lblDoDatuma.Text = LR(1870, -1)
                    deOdDatuma.Visible = False
                    deDodatuma.Visible = False
                    odSmjene.Visible = True
                    doSmjene.Visible = True
                Else
                    lblOdDatuma.Text = LR(568, -1)
                    lblDoDatuma.Text = LR(569, -1)
                    deOdDatuma.Visible = True
                    deDodatuma.Visible = True
                    odSmjene.Visible = False
                    doSmjene.Visible = False
                End If
            End If
        Catch ex As Exception
            GlobalServiceMessage("RMUpitnaPivotSmjena-Ucitaj", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the selected report definition after a confirmation. The placeholder 0 is rejected,
    ''' and ShowYesNo reports the user's answer through the global gYesNo.
    ''' </summary>
    Private Sub btnBrisiIzvjestaj_Click(sender As Object, e As EventArgs) Handles btnBrisiIzvjestaj.Click
        Dim myId As Integer = 0

        If LookUpIzvjestaji.EditValue Is Nothing Or LookUpIzvjestaji.EditValue = 0 Then
            WarningMessage("Odaberite izvještaj koji želite obrisati!")
            Exit Sub
        End If

        ShowYesNo("Da li želite obrisati odabranu definiciju izvještaja?", "", "lorneTra EDI", False)
        If gYesNo = False Then Exit Sub

        myId = LookUpIzvjestaji.EditValue
        Dim myNazivIzvjestaja As String = String.Empty


        Dim CS As LineWin.CloudCommon.CloudCommonClient = New LineWin.CloudCommon.CloudCommonClient()
        CS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))

        Try
            CS.Statistika_BrisiDefiniciju(gFirmaGUID, myId)
            CS.Close()
            OKMessage("Obrisano!")
            ' Reloads the list, which also resets the selection to the placeholder.
            PopulateLookupIzvjestaja()
        Catch ex As Exception
            GlobalServiceMessage("RMUpitnaPivotSmjena-BrišiDefiniciju", ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Loads category 20 report definitions and puts a placeholder row with STA_ID 0 at the top.
    ''' Save, load and delete all treat the value 0 as "no report selected". Columns are cleared
    ''' first because this runs again after each save and delete. On failure the lookup keeps its
    ''' previous source.
    ''' </summary>
    Private Sub PopulateLookupIzvjestaja()
        Dim CS As CloudCommon.CloudCommonClient = New CloudCommon.CloudCommonClient()
        CS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))

        Dim dt As DataTable = New DataTable("Izvjestaji")
        Try
            dt = CS.Statistika_Combo(gFirmaGUID, 20).Tables(0)
            CS.Close()
            Dim myRow As DataRow = dt.NewRow()
            myRow("STA_ID") = 0
            myRow("STA_NAZIV") = LR(314, -1)
            dt.Rows.InsertAt(myRow, 0)

            LookUpIzvjestaji.Properties.DataSource = dt.DefaultView
            LookUpIzvjestaji.Properties.DisplayMember = "STA_NAZIV"
            LookUpIzvjestaji.Properties.ValueMember = "STA_ID"

            Dim ci As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("STA_NAZIV", LR(336, -1), 180)

            LookUpIzvjestaji.Properties.Columns.Clear()
            LookUpIzvjestaji.Properties.Columns.Add(ci)
            LookUpIzvjestaji.EditValue = 0
        Catch ex As Exception
            GlobalServiceMessage("GKStatistikaForm-PopulateLookupIzvjestaja", ex.ToString)
        End Try
    End Sub


    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim myTitle As String = "lorneTra EDI - " & GetFirma.FirmaIme

        Dim myH1 As String = Me.Text
        Dim myH2 As String = "" 'opcije
        Dim myH3 As String = My.Application.Info.Copyright
        Dim myF1 As String = "[Page # of Pages #]"
        Dim myF2 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The user name with the initial of the surname gets the current timestamp appended only
        ' when the company setting asks for dates on documents.
        If GetFirma.DatumNaDokumentima Then
            myF2 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myF2 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        Dim ph As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        ph.Header.Content.Clear()
        ph.Footer.Content.Clear()
        ph.Header.Content.AddRange(New String() {myTitle, myH1, myH2})
        ph.Footer.Content.AddRange(New String() {myH3, myF1, myF2})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    ''' <summary>
    ''' Asks for a target file in My Documents and exports only when the dialog is confirmed.
    ''' </summary>
    Private Sub btnCSV_Click(sender As Object, e As EventArgs) Handles btnCSV.Click
        SFD.DefaultExt = ".csv"
        SFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ExportCsv(SFD.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Writes cell values instead of formatted display text, separated by semicolons and encoded as
    ''' UTF-8.
    ''' </summary>
    Private Sub ExportCsv(ByVal Fajla As String)
        Dim csvexport As New DevExpress.XtraPrinting.CsvExportOptions()

        csvexport.Separator = ";"
        csvexport.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        csvexport.Encoding = System.Text.Encoding.UTF8

        PG.ExportToCsv(Fajla, csvexport)

    End Sub

    ''' <summary>
    ''' Builds a two-row options list. Value 0 saves the user's layout and window settings, and
    ''' value 1 deletes them. cboOpcije_EditValueChanged relies on these ids.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", GetType(Int16))
        dt.Columns.Add("Naziv", GetType(String))

        Dim dr As DataRow = dt.NewRow
        dr.Item("ID") = 0
        dr.Item("Naziv") = LR(61, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr.Item("ID") = 1
        dr.Item("Naziv") = LR(62, -1)
        dt.Rows.Add(dr)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim ci As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(ci)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub

        ' A Nothing edit value becomes Nothing after ?., matches neither case, and does nothing.
        Select Case cboOpcije.EditValue?.ToString


            Case "0"
                SaveUserSettings()

            Case "1"
                DeleteUserSettings()

        End Select

    End Sub


    ''' <summary>
    ''' Runs only when the layout file exists. Keys have the form userId|formName|setting. A missing
    ''' or unreadable setting throws, the exception is ignored, and the designer defaults stay in
    ''' place.
    ''' </summary>
    Private Sub LoadUserSettings()

        If IO.File.Exists(putDoXML) Then
            PG.RestoreLayoutFromXml(putDoXML)

            Try
                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Writes the grid layout file and stores size, location and start-up mode under the same keys
    ''' that LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        PG.SaveLayoutToXml(putDoXML)
        'Layout ove forme

        Dim myUser_Setting As classUserSettings

        myUser_Setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUser_Setting.SettingName = "Size"
        myUser_Setting.Value1 = Me.ClientSize.Width
        myUser_Setting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(myUser_Setting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        myUser_Setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUser_Setting.SettingName = "Location"
        myUser_Setting.Value1 = Me.Location.X
        myUser_Setting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(myUser_Setting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        ' A StartUp value of 0 equals FormStartPosition.Manual, so on the next open the restored
        ' Location is used as given.
        myUser_Setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUser_Setting.SettingName = "StartUp"
        myUser_Setting.Value1 = 0
        myUser_Setting.Value2 = 0
        GetUser.UserSettings.Save(myUser_Setting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub
    ''' <summary>
    ''' Deletes the layout file and closes the form. The stored size and location are then ignored
    ''' on the next open, because LoadUserSettings needs the file. Nothing happens when no file
    ''' exists.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
End Class
