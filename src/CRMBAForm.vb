' Shows a date range and a checkable list of the current firm's users, loads a result grid for the
' checked users, and prints it through a ribbon preview. Load sets the captions, fills empty date
' editors, fills the period combo and fetches the users, with isLoading set so the combo's event
' is ignored meanwhile. Choosing a period fills both date editors from DatumiPrijedlog_Vrati,
' whose cases match the order of nizPerioda. Refresh turns the checked USERID values into a quoted
' list and passes it, the dates and an all-checked flag to CRM_BA_PopusteGRID. selektiranO is only
' created while users load, so refresh depends on Load having finished.
Imports LineWin.lorneTra.Cloud

Public Class CRMBAForm
    ''' <summary>
    ''' Created only in PopulateGRID_Users; PopulateGRID_CRMBA reads the checked rows from it.
    ''' </summary>
    Dim selektiranO As GridCheckMarkSelection   'Global variable for checkmark selection Class
    ''' <summary>
    ''' While True, cboPeriodi_SelectedIndexChanged returns at once, so filling the combo during
    ''' Load cannot overwrite the date editors.
    ''' </summary>
    Dim isLoading As Boolean = True 'Global flag to prevent event firing during initialization
    ''' <summary>
    ''' Eight labels, each a letter plus localized text; a label's position is the index that
    ''' DatumiPrijedlog_Vrati gets, so this order must match its Case 0 to 7.
    ''' </summary>
    Dim nizPerioda As String() = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}

    Private Sub CRMBAForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True   'Our flag
        Resursi()
        DefaultDates()
        PopulateCboPeriodi()
        PopulateGRID_Users()

        ' Cleared only after every control is filled, so from now on a period choice changes the
        ' dates.
        isLoading = False
    End Sub

    Private Sub Resursi()
        ' The title is fixed text; the other captions come from LR by numeric key.
        Me.Text = "CRM - BA "

        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        cmdRefresh.Text = LR(2220, -1)
        colUserID.Caption = ""
        colUser.Caption = LR(359, -1)
        ColIME.Caption = LR(359, -1)
        colDOKUMENT.Caption = LR(336, -1)     'dokument
        colBROJ.Caption = LR(369, -1)        'broj
        GCPeriod.Text = LR(470, -1)         'BiranjePeriode

    End Sub

    Private Sub DefaultDates()
        ' Only empty editors are filled, so dates the user already set survive when
        ' PopulateGRID_CRMBA calls this before each refresh; start defaults to the first of
        ' January of the current year, end to today.
        If deOdDatuma.Text = "" Then deOdDatuma.EditValue = FMDT("01/01/" & Year(Now), DateFormat.ShortDate)
        If deDodatuma.Text = "" Then deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

    End Sub

    Private Sub PopulateGRID_Users()
        ' The service client uses the auto-login credentials and the endpoint that
        ' GetManagementURI returns for "CloudKorisnici".
        Dim CC As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
        CC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CC.Endpoint.Address = New System.ServiceModel.EndpointAddress(GetManagementURI("CloudKorisnici"))

        Dim tds As New DataSet
        Dim Poruka() As Byte = Nothing

        ' On success the client is closed; on any failure it is aborted and the exception is
        ' rethrown, so no user data is processed.
        Try
            Poruka = CC.GetAllUsersForFirma(gFirmaGUID)
            CC.Close()
        Catch
            CC.Abort()
            Throw
        End Try
        ' The reply is a byte array that UnZip_MS_HDD turns into a DataSet; its first table must
        ' hold US_IME, US_PREZIME and USERID.
        Dim msUser As New IO.MemoryStream(Poruka)
        tds = UnZip_MS_HDD(msUser)

        ' Display column built from first and last name, e.g. "Ana" and "Marić" give "Ana Marić".
        tds.Tables(0).Columns.Add("USER", GetType(String))

        For i As Integer = 0 To tds.Tables(0).Rows.Count - 1
            tds.Tables(0).Rows(i)("USER") = tds.Tables(0).Rows(i)("US_IME") & " " & tds.Tables(0).Rows(i)("US_PREZIME")
        Next
        tds.AcceptChanges()

        ' The grid gets a copy, so disposing tds below leaves the bound data intact.
        GCUsers.DataSource = tds.Tables(0).Copy


        msUser.Dispose()
        tds.Dispose()

        ' Attached after the data source is set; the check column is pinned first, 30 wide, with
        ' filtering off.
        selektiranO = New GridCheckMarkSelection(GVUsers, False)
        selektiranO.CheckMarkColumn.VisibleIndex = 0
        selektiranO.CheckMarkColumn.Width = 30
        selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False

    End Sub

    Private Sub PopulateGRID_CRMBA()


        ' Refills any emptied date editor so the CDate calls below get a value.
        DefaultDates()

        Dim SviOznaceni As Int16 = 0              ' 0 - nije, 1 - jeste

        Dim q As Int32 = 0
        Dim row As DataRow
        Dim dataKupci As String = ""

        ' With nothing checked a warning is shown and the result grid is left as it is.
        q = selektiranO.SelectedCount
        If q = 0 Then
            WarningMessage(LR(175, -1))    ' Nije sdabrano.
            Exit Sub
        End If

        ' The flag is 1 when the checked count equals the grid's RowCount, otherwise 0.
        If q = GVUsers.RowCount Then SviOznaceni = 1

        ' q is reused as the loop index; IDs 5 and 9 give the list '5','9'.
        For q = 0 To selektiranO.SelectedCount - 1
            row = DirectCast(selektiranO.GetSelectedRow(q), DataRowView).Row
            If dataKupci = "" Then
                dataKupci = "'" & row.Item("USERID").ToString & "'"
            Else
                dataKupci = dataKupci & ",'" & row.Item("USERID").ToString & "'"
            End If
        Next

        Dim dt As New DataTable
        ' When the call returns Nothing the result grid is cleared.
        dt = CRM_BA_PopusteGRID(CDate(Me.deOdDatuma.EditValue), CDate(Me.deDodatuma.EditValue), dataKupci, SviOznaceni)
        If Not dt Is Nothing Then
            GCBA.DataSource = dt
        Else
            GCBA.DataSource = Nothing
        End If

        If Not dt Is Nothing Then dt.Dispose()

    End Sub
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()

        ' Items keep the array order, so SelectedIndex lines up with the cases in
        ' DatumiPrijedlog_Vrati.
        For Each Item As String In nizPerioda
            cboPeriodi.Properties.Items.Add(Item)
        Next
    End Sub
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isLoading Then Exit Sub      ' Prevent firing during initialization

        ' An index outside 0 to 7 matches no case, so both dates come back as the default
        ' DateTime.
        Dim MyIndex As Integer = cboPeriodi.SelectedIndex

        ' Start and end are computed by two separate calls, each reading Now again.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 1), DateFormat.ShortDate)

        ' Focus moves to the print button once the dates are set.
        btnPrintaj.Focus()


    End Sub
    ''' <summary>
    ''' Works from the current year and month; returns the period's start when Koji is 0 and its end
    ''' for any other value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, Koji As Integer) As DateTime
        ' Od datuma i do datuma za period
        ' koji = 0 za od datuma, koji=1 za do datuma

        Dim Od As DateTime
        Dim Do1 As DateTime
        Dim mGodina As Integer = Year(Now)
        Dim mMjesec As Integer = Month(Now)


        Select Case MyIndex
            Case 0 'A Tekuci Mjesec
                ' Dates are built as day/month/year strings and converted implicitly, so the
                ' current culture has to read the day first.
                Od = FormatDateTime("1/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                ' Month end: 30 for April, June, September and November; February gives 29 when
                ' the year divides by 4, else 28; other months 31.
                Select Case mMjesec
                    Case 4, 6, 9, 11 '
                        Do1 = FormatDateTime("30/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                    Case 2
                        If mGodina Mod 4 = 0 Then
                            Do1 = FormatDateTime("29/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        Else
                            Do1 = FormatDateTime("28/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        Do1 = FormatDateTime("31/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                End Select

            Case 1 'B Tekuca godina
                Od = "01/01/" & Year(Now)
                Od = FormatDateTime(Od, DateFormat.ShortDate)
                Do1 = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2 'C Prosli mjesec
                ' The previous month wraps at January: month 1 of year Y becomes December of Y-1,
                ' giving 1/12 to 31/12.
                If mMjesec = 1 Then
                    mMjesec = 12
                    mGodina = mGodina - 1
                Else
                    mMjesec = mMjesec - 1
                End If
                Od = FormatDateTime("1/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                Select Case mMjesec
                    Case 4, 6, 9, 11 '
                        Do1 = FormatDateTime("30/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                    Case 2
                        If mGodina Mod 4 = 0 Then
                            Do1 = FormatDateTime("29/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        Else
                            Do1 = FormatDateTime("28/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        Do1 = FormatDateTime("31/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                End Select
            Case 3 'D Prosla godina
                ' The whole previous calendar year.
                Od = FormatDateTime("1/1/" & mGodina - 1, DateFormat.ShortDate)
                Do1 = FormatDateTime("31/12/" & mGodina - 1, DateFormat.ShortDate)
            Case 4 'E
                ' E runs from a fixed start date to today; F uses the same start up to the end of
                ' the previous year.
                Od = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                Do1 = FormatDateTime(Now, DateFormat.ShortDate)
            Case 5 'F
                Od = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                Do1 = FormatDateTime("31/12/" & mGodina - 1, DateFormat.ShortDate)
            Case 6 'G
                ' The current quarter: in May this gives 1/4 to 30/6.
                Select Case mMjesec
                    Case 1, 2, 3
                        Od = FormatDateTime("1/1/" & mGodina, DateFormat.ShortDate)
                        Do1 = FormatDateTime("31/3/" & mGodina, DateFormat.ShortDate)
                    Case 4, 5, 6
                        Od = FormatDateTime("1/4/" & mGodina, DateFormat.ShortDate)
                        Do1 = FormatDateTime("30/6/" & mGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        Od = FormatDateTime("1/7/" & mGodina, DateFormat.ShortDate)
                        Do1 = FormatDateTime("30/9/" & mGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        Od = FormatDateTime("1/10/" & mGodina, DateFormat.ShortDate)
                        Do1 = FormatDateTime("31/12/" & mGodina, DateFormat.ShortDate)
                End Select
            Case 7 'H
                ' The previous quarter: months 1 to 3 wrap to October to December of the year
                ' before; in August this gives 1/4 to 30/6.
                Select Case mMjesec
                    Case 1, 2, 3
                        Od = FormatDateTime("1/10/" & mGodina - 1, DateFormat.ShortDate)
                        Do1 = FormatDateTime("31/12/" & mGodina - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        Od = FormatDateTime("1/1/" & mGodina, DateFormat.ShortDate)
                        Do1 = FormatDateTime("31/3/" & mGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        Od = FormatDateTime("1/4/" & mGodina, DateFormat.ShortDate)
                        Do1 = FormatDateTime("30/6/" & mGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        Od = FormatDateTime("1/7/" & mGodina, DateFormat.ShortDate)
                        Do1 = FormatDateTime("30/9/" & mGodina, DateFormat.ShortDate)
                End Select
        End Select
        If Koji = 0 Then
            DatumiPrijedlog_Vrati = Od
        Else
            DatumiPrijedlog_Vrati = Do1
        End If
    End Function


    Private Sub cmdRefresh_Click(sender As Object, e As EventArgs) Handles cmdRefresh.Click

        ' The only path that reloads the result grid.
        PopulateGRID_CRMBA()

    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub Printaj()
        ' Headers carry the firm name and two fixed labels.
        Dim Header1 As String = "lorneTra EDI - " & GetFirma().FirmaIme
        Dim Header2 As String = "CRM-BA"
        Dim Header3 As String = "CRM"

        Dim Footer1 As String = My.Application.Info.Copyright
        ' A bracketed token the print system replaces with page numbers.
        Dim Footer2 As String = "[Page # of Pages #]"
        Dim Footer3 As String = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "

        ' When the firm's DatumNaDokumentima is set, the current time is added to the footer; the
        ' value set above is replaced either way.
        If GetFirma().DatumNaDokumentima = True Then
            Footer3 = GetUser().Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Footer3 = GetUser().Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(Me.PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        ' Cleared first so that repeated prints do not add to the previous headers and footers.
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()
        hf.Header.Content.AddRange(New String() {Header1, Header2, Header3})
        hf.Footer.Content.AddRange(New String() {Footer1, Footer2, Footer3})

        ' The document is rebuilt from the current grid each time, then previewed with the form's
        ' look and feel.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub
End Class
