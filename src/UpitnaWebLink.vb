''' <summary>
''' A dialog that takes a date range and, depending on myPosiljalac, either asks the CloudRMServisi3
''' service to create an invoice for the header myZagID or runs one of three CloudGK exports. The
''' caller sets myPosiljalac, myZagID, mySkladiste and RefreshCallback before the form loads,
''' because Load reads myPosiljalac to choose the mode. Picking an entry in cboPeriodi fills both
''' date editors through DatumiPrijedlog_Vrati, and btnPrintaj hands off to FakturaZaZavod or
''' Export. Each handler builds its own service client with the global auto-login credentials and
''' closes it, or aborts it on failure. Successful invoice runs call the refresh callback with
''' myZagID and set DialogResult to OK.
''' </summary>
Public Class UpitnaWebLink
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' The value "Faktura" switches the form to invoice mode; any other value, including the
    ''' default empty string, gives export mode.
    ''' </summary>
    Friend myPosiljalac As String = ""
    Friend myZagID As Integer
    ''' <summary>
    ''' Passed to the invoice service as the warehouse number, plus 100 when ceZAKK is checked.
    ''' </summary>
    Friend mySkladiste As Integer

    'Const 
    Private nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}

    'Statici
    Private isLoading As Boolean = True
    'Callback
    Private _RefreshCallBack As PopulateRMDelegat
    Public WriteOnly Property RefreshCallback() As PopulateRMDelegat
        Set(ByVal value As PopulateRMDelegat)
            _RefreshCallBack = value
        End Set
    End Property

    Private Sub UpitnaWebLink_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateCboPeriodi()

        ' Only empty editors get defaults: the first day of the current year and today, so values
        ' set earlier are kept.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = FMDT("01/01/" & Year(Now), DateFormat.ShortDate)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        isLoading = False
    End Sub

    Private Sub Resursi()
        ' Invoice mode hides the export choice and the export file-name boxes, and shows the ZAKK
        ' and ZZO-file checkboxes that FakturaZaZavod reads.
        If myPosiljalac = "Faktura" Then
            Text = "Faktura prema zavodu"
            btnPrintaj.Text = LR(508, -1)
            RadioGroup1.Visible = False
            txtTB.Visible = False
            txtTB1.Visible = False
            ceZAKK.Visible = True
            ceZAKK.Text = LR(2156, -1)

            chkKreirajFajlZZO.Visible = True
        Else
            Text = "Export - Web Link "
            btnPrintaj.Text = "Export"
        End If
        lblOdDatum.Text = LR(568, -1)
        lblDoDatum.Text = LR(569, -1)
        btnIzlaz.Text = LR(15, 0)
    End Sub
    Private Sub PopulateCboPeriodi()
        ' Cleared first so the list never holds duplicate entries if this runs again.
        cboPeriodi.Properties.Items.Clear()
        For Each stavka As String In nizPerioda
            cboPeriodi.Properties.Items.Add(stavka)
        Next stavka
    End Sub
    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        ' Ignores changes raised while Load is still running.
        If isLoading Then Exit Sub
        Dim MyIndex As Integer = cboPeriodi.SelectedIndex
        ' Each date is built in DatumiPrijedlog_Vrati, formatted as a short-date string, then
        ' assigned to the editor.
        deOdDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 0), DateFormat.ShortDate)
        deDoDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 1), DateFormat.ShortDate)
        btnPrintaj.Focus()
    End Sub
    ''' <summary>
    ''' Returns the start date of the preset range when Koji is 0 and the end date for any other
    ''' value. MyIndex matches the position in nizPerioda. An index outside 0 to 7, such as -1 when
    ''' nothing is selected, leaves both dates at the default Date value. The dates are built from
    ''' day-first strings, so their conversion depends on a culture that reads the day before the
    ''' month.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date

        Dim mGodina, mMjesec As Integer
        Dim mDatumOd, mDatumDo, mVrati As Date


        mGodina = Year(Now)
        mMjesec = Month(Now)

        Select Case MyIndex
            Case 0
                ' Case 0 covers the whole current month. For example, month 4 gives day 1 to day
                ' 30 of that month.
                mDatumOd = FormatDateTime("1/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)

                Select Case mMjesec
                    '30 dnevni
                    Case 4, 6, 9, 11
                        mDatumDo = FormatDateTime("30/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                    Case 2
                        'Prijestupna?

                        If mGodina Mod 4 = 0 Then
                            mDatumDo = FormatDateTime("29/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        Else
                            mDatumDo = FormatDateTime("28/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        mDatumDo = FormatDateTime("31/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                End Select


            Case 1
                'Sve za ovu godinu
                mDatumOd = "01/01/" & Year(Now)
                mDatumOd = FormatDateTime(mDatumOd, DateFormat.ShortDate)
                mDatumDo = FormatDateTime(Now(), DateFormat.ShortDate)

            Case 2
                'Sve za zadnji završeni mjesec
                If mMjesec = 1 Then
                    mMjesec = 12
                    mGodina = mGodina - 1
                Else
                    mMjesec = mMjesec - 1
                End If

                mDatumOd = FormatDateTime("1/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)

                Select Case mMjesec
                    '30 dnevni
                    Case 4, 6, 9, 11
                        mDatumDo = FormatDateTime("30/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                    Case 2
                        'Prijestupna?

                        If mGodina Mod 4 = 0 Then
                            mDatumDo = FormatDateTime("29/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        Else
                            mDatumDo = FormatDateTime("28/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        mDatumDo = FormatDateTime("31/" & mMjesec & "/" & mGodina, DateFormat.ShortDate)
                End Select


            Case 3
                'Sve za prethodnu godinu
                mDatumOd = FormatDateTime("1/1/" & mGodina - 1, DateFormat.ShortDate)
                mDatumDo = FormatDateTime("31/12/" & mGodina - 1, DateFormat.ShortDate)

            Case 4
                'Akumulirano
                mDatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                mDatumDo = FormatDateTime(Now, DateFormat.ShortDate)

            Case 5
                'Akumulirano do kraja prethodne godine
                mDatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                mDatumDo = FormatDateTime("31/12/" & mGodina - 1, DateFormat.ShortDate)

            Case 6
                'Tekući kvartal
                Select Case mMjesec
                    Case 1, 2, 3
                        mDatumOd = FormatDateTime("1/1/" & mGodina, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("31/3/" & mGodina, DateFormat.ShortDate)
                    Case 4, 5, 6
                        mDatumOd = FormatDateTime("1/4/" & mGodina, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("30/6/" & mGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        mDatumOd = FormatDateTime("1/7/" & mGodina, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("30/9/" & mGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        mDatumOd = FormatDateTime("1/10/" & mGodina, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("31/12/" & mGodina, DateFormat.ShortDate)
                End Select
            Case 7
                'Prethodni kvartal
                Select Case mMjesec
                    Case 1, 2, 3
                        mDatumOd = FormatDateTime("1/10/" & mGodina - 1, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("31/12/" & mGodina - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        mDatumOd = FormatDateTime("1/1/" & mGodina, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("31/3/" & mGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        mDatumOd = FormatDateTime("1/4/" & mGodina, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("30/6/" & mGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        mDatumOd = FormatDateTime("1/7/" & mGodina, DateFormat.ShortDate)
                        mDatumDo = FormatDateTime("30/9/" & mGodina, DateFormat.ShortDate)
                End Select

        End Select
        If Koji = 0 Then mVrati = mDatumOd Else mVrati = mDatumDo
        DatumiPrijedlog_Vrati = mVrati

    End Function
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' Sviraj is called with "OTKAZ" before the form closes.
        Sviraj("OTKAZ")
        Close()
    End Sub
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        If myPosiljalac = "Faktura" Then
            FakturaZaZavod()
        Else
            Export()
        End If
    End Sub
    ''' <summary>
    ''' Asks the invoice service to create the invoice for myZagID over the chosen dates. When
    ''' chkKreirajFajlZZO is checked, the service returns a file as bytes; otherwise it returns an
    ''' error string that is empty on success.
    ''' </summary>
    Private Sub FakturaZaZavod()

        Dim svc As New CloudRMServisi3.CloudRMServisi3Client()
        Dim strError As String = ""
        Dim FajlZaZZO() As Byte = Nothing
        ' Set only after Close succeeds, so the Finally block aborts the channel after any
        ' exception, including one thrown by Close itself.
        Dim flagClosed As Boolean = False
        Dim skladiste As Integer = mySkladiste

        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try
            If ceZAKK.Checked Then
                ' For example, mySkladiste 3 with ceZAKK checked sends 103.
                skladiste = skladiste + 100
            End If
            If chkKreirajFajlZZO.Checked Then
                FajlZaZZO = svc.Fakture_KreiranjeFaktureZavoduSaFajlom(gFirmaGUID, myZagID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), skladiste)
            Else
                strError = svc.Fakture_KreiranjeFaktureZavodu(gFirmaGUID, myZagID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), skladiste)
            End If
            svc.Close()
            flagClosed = True
        Catch ex As Exception
            ' An exception message is treated the same way as an error string returned by the
            ' service.
            strError = ex.Message
        Finally
            If flagClosed = False Then
                svc.Abort()
            End If
        End Try

        If chkKreirajFajlZZO.Checked Then
            If Not FajlZaZZO Is Nothing Then
                ' The bytes are decoded as UTF-8 text. Text starting with "ERROR" is shown and
                ' ends the run as OK, without saving anything.
                Dim contentString As String = System.Text.Encoding.UTF8.GetString(FajlZaZZO)
                If contentString.StartsWith("ERROR") Then
                    MyNotePad(contentString)
                    If _RefreshCallBack IsNot Nothing Then _RefreshCallBack.Invoke(myZagID)
                    DialogResult = Windows.Forms.DialogResult.OK
                    Exit Sub
                End If
                ' The suggested file name is "TS", a firm value, "_", the last day of the end
                ' date's month as yyyyMMdd, then "01.txt". Any end date in month 4 of year Y gives
                ' Y0430.
                Dim imeFajla As String = "TS" & GetFirma.LyonessSecret & "_"
                Dim gMjesec, gGodina As Integer
                gGodina = Year(CDate(deDoDatum.EditValue))
                gMjesec = Month(CDate(deDoDatum.EditValue))

                Dim datZaFajl As Date
                Select Case gMjesec
                    '30 dnevni
                    Case 4, 6, 9, 11
                        datZaFajl = FormatDateTime("30/" & gMjesec & "/" & gGodina, DateFormat.ShortDate)
                    Case 2
                        'Prijestupna?

                        If gGodina Mod 4 = 0 Then
                            datZaFajl = FormatDateTime("29/" & gMjesec & "/" & gGodina, DateFormat.ShortDate)
                        Else
                            datZaFajl = FormatDateTime("28/" & gMjesec & "/" & gGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        datZaFajl = FormatDateTime("31/" & gMjesec & "/" & gGodina, DateFormat.ShortDate)
                End Select

                imeFajla += NamjestiDatumZaRecepteFajl(datZaFajl) & "01.txt"

                Dim dui As New SaveFileDialog()
                Dim izabraniFajl As String = ""
                dui.DefaultExt = "txt"
                dui.Filter = "txt Files (*.txt)|*.txt"
                dui.Title = "Snimi Export datoteku"
                dui.AddExtension = True
                dui.OverwritePrompt = True
                dui.FileName = imeFajla

                ' If the user cancels, nothing is saved, the callback is not called, and the form
                ' stays open.
                If dui.ShowDialog = Windows.Forms.DialogResult.OK Then
                    izabraniFajl = dui.FileName
                    System.IO.File.WriteAllText(izabraniFajl, contentString)
                    If _RefreshCallBack IsNot Nothing Then _RefreshCallBack.Invoke(myZagID)

                    DialogResult = Windows.Forms.DialogResult.OK
                    Exit Sub
                End If
            ElseIf strError <> "" Then
                WarningMessage(strError)
            End If
        Else
            If strError <> "" Then
                ' With DialogResult set to None, a modal form stays open so the user can correct
                ' the input and try again.
                DialogResult = Windows.Forms.DialogResult.None
                WarningMessage(strError)
            Else
                If _RefreshCallBack IsNot Nothing Then _RefreshCallBack.Invoke(myZagID)
                DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub
    ''' <summary>
    ''' Converts the date to a short-date string and back, which drops any time part, then formats
    ''' it as yyyyMMdd for the file name.
    ''' </summary>
    Private Function NamjestiDatumZaRecepteFajl(ByVal ulazniDatum As Date) As String

        Dim formatDatuma As String = "yyyyMMdd"

        Return Convert.ToDateTime(FormatDateTime(ulazniDatum, DateFormat.ShortDate)).ToString(formatDatuma)

    End Function

    ''' <summary>
    ''' Gets a DataTable from Galrania_1 and exports it to Excel under the name typed in txtTB1. The
    ''' service reports errors through the ByRef strError argument.
    ''' </summary>
    Private Sub Export_1()

        Dim client As New CloudGK.CloudGKClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim dt As New DataTable
        Dim strError As String = ""

        Try
            dt = client.Galrania_1(gFirmaGUID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), ceZAKK.Checked, strError).Tables(0)

            ' The client is closed before strError is checked, so a service-side error still
            ' releases the channel.
            client.Close()
            If strError <> "" Then
                GlobalServiceMessage("Service: UpitnaWebLink-Export_1", strError)
                Exit Sub
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("Local: UpitnaWebLink-Export_1", ex.ToString)
            Exit Sub
        End Try
        Dim FilenameNovi As String = txtTB1.Text
        Export_DT_Excel_New(dt, FilenameNovi, True)
    End Sub
    ''' <summary>
    ''' Gets raw bytes from Galrania_2 and writes them, unchanged, to the .txt file the user picks.
    ''' txtTB supplies both a service argument and the suggested file name.
    ''' </summary>
    Private Sub Export_2()

        Dim client As New CloudGK.CloudGKClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim strError As String = ""
        Dim binaro() As Byte

        Try
            binaro = client.Galrania_2(gFirmaGUID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), txtTB.Text, GetFirma.FirmaIme.Trim.Replace(" ", ""), ceZAKK.Checked, strError)
            client.Close()
            If strError <> "" Then
                GlobalServiceMessage("Service: UpitnaWebLink-Export_2", strError)
                Exit Sub
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("Local: UpitnaWebLink-Export_2", ex.ToString)
            Exit Sub
        End Try
        SFD.FilterIndex = 0
        SFD.DefaultExt = "txt"
        SFD.Filter = "TXT Files (*.txt)|*.txt"
        SFD.FileName = txtTB.Text & ".txt"


        ' If the user cancels, the bytes are dropped without a message.
        If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then

            System.IO.File.WriteAllBytes(SFD.FileName, binaro)
        End If

    End Sub
    ''' <summary>
    ''' Exports the first table from Galrania_3 to Excel. Both the service argument and the file
    ''' name use the firm name with spaces removed.
    ''' </summary>
    Private Sub Export_3()

        Dim client As New CloudGK.CloudGKClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim StrError As String = ""
        Dim dt As New DataTable
        Try
            dt = client.Galrania_3(gFirmaGUID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), GetFirma.FirmaIme.Trim.Replace(" ", ""), ceZAKK.Checked, StrError).Tables(0)
            client.Close()
            If StrError <> "" Then
                GlobalServiceMessage("Service: UpitnaWebLink-Export_3", StrError)
                Exit Sub
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("Local: UpitnaWebLink-Export_3", ex.ToString)
            Exit Sub
        End Try

        Dim FileNew As String = ""
        ' The name is the firm name, then the end date's day and month padded to two digits, the
        ' year, and "_Entries". For example, day 7 of month 3 gives "07", "03", then the year.
        FileNew = GetFirma.FirmaIme.Trim.Replace(" ", "") & NaDva(DateAndTime.Day(deDoDatum.EditValue)) & NaDva(Month(deDoDatum.EditValue)) & Year(deDoDatum.EditValue) & "_Entries"

        Export_DT_Excel_New(dt, FileNew, True)
    End Sub
    ''' <summary>
    ''' Refills any empty date the same way Load does, then lets RadioGroup1 pick the export. Values
    ''' other than 0, 1 and 2 run nothing.
    ''' </summary>
    Private Sub Export()
        If deOdDatum.Text = "" Then deOdDatum.EditValue = FMDT("01/01/" & Year(Now), DateFormat.ShortDate)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

        Select Case RadioGroup1.EditValue
            Case 0
                Export_1()
            Case 1
                Export_2()
            Case 2
                Export_3()
        End Select
    End Sub
    ''' <summary>
    ''' Left-pads a one-character value with "0", so "7" becomes "07". Longer or empty values come
    ''' back unchanged.
    ''' </summary>
    Private Function NaDva(ByVal Ulaz As String) As String

        Dim mOutPut As String = ""
        If Ulaz.Length = 1 Then
            mOutPut = "0" & Ulaz
        Else
            mOutPut = Ulaz
        End If

        Return mOutPut

    End Function
End Class
