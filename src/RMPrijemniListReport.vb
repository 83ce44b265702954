''' <summary>
''' Builds a goods-receipt print report. The constructor fetches the document's rows from the
''' CloudRM service, then rewrites their catalogue-number and name columns according to the bar
''' code, extra text and location options. It then copies the result into the report's own dataset
''' and sets the captions for the selected document type. While printing, each row's package count
''' is computed before it prints and added to a running total afterwards, and the group footer shows
''' that total. When the expiry-date option is on, the catalogue field is colour-coded per row using
''' the document dates captured in the constructor.
''' </summary>
Public Class RMPrijemniListReport

    ''' <summary>
    ''' Running package total, built row by row by the fldPaketi AfterPrint handler and shown by the
    ''' group footer.
    ''' </summary>
    Protected decTotalPaketa As Decimal = 0
    Dim myIsBarKod As Short = 0
    ''' <summary>
    ''' Both dates stay at MinValue until the constructor reads them from the first returned row;
    ''' the FEFO colouring relies on them.
    ''' </summary>
    Private myDatDokPrateci As Date = Date.MinValue
    Private myDatDok As Date = Date.MinValue

    Public Sub New(ByVal RMZID As Integer, ByVal Naslov As String, ByVal vrstaDok As Short, _
                   ByVal mySort As String, ByVal VD As VrsteDokumenata, _
                   Optional ByVal isBarKod As Short = 0, _
                   Optional ByVal isDodaniText As Short = 0, _
                   Optional ByVal isLokacija As Short = 0, _
                   Optional ByVal SkladID As Int16 = 0)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        myIsBarKod = isBarKod

        Dim DataSet1 As DataSet
        DataSet1 = New DataSet("Izvjestaji1")
        Dim service As New CloudRM.CloudRMClient
        Dim warningText As String = String.Empty
        Dim CSort As String

        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        service.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim key As String = String.Empty
        ' The sort string is sent encrypted, with the key placed in front of the ciphertext in the
        ' single argument the service receives.
        CSort = EncryptString(mySort, key)
        Dim slogIDkeyAndText As String = key & CSort


        Try
            DataSet1 = service.PrintReports(gFirmaGUID, RMZID, slogIDkeyAndText, warningText)

            If Not String.IsNullOrEmpty(warningText) Then
                WarningMessage(warningText)
            End If
            service.Close()
        Catch checkException As Exception
            service.Abort()
            GlobalServiceMessage("RMPrijemniListReport", checkException.ToString)
            ' On a service failure the constructor stops here, so no data is loaded and no
            ' captions are set.
            Exit Sub
        End Try

        Dim k As Integer = 0

        For k = 0 To DataSet1.Tables(0).Rows.Count - 1
            ' Puts the entered bar code on a second line under the catalogue number; the bar code
            ' and expiry options further down overwrite this value.
            DataSet1.Tables(0).Rows(k)("ART_KATBR") = DataSet1.Tables(0).Rows(k)("ART_KATBR") & vbNewLine & DataSet1.Tables(0).Rows(k)("RMS_UNESENIBARKOD")

            ' Only the first row sets the two dates, because after that the guard is no longer
            ' MinValue; later rows are assumed to share the document header.
            If myDatDokPrateci = Date.MinValue Then
                myDatDokPrateci = DataSet1.Tables(0).Rows(k)("RMZ_DATDOKPRATECI")
                myDatDok = DataSet1.Tables(0).Rows(k)("RMZ_DATDOK")
            End If

        Next

        If isDodaniText = 1 Then
            For k = 0 To DataSet1.Tables(0).Rows.Count - 1
                DataSet1.Tables(0).Rows(k)("ART_NAZIV") = DataSet1.Tables(0).Rows(k)("ART_NAZIV") & " " & NullToPrazno(DataSet1.Tables(0).Rows(k)("RMS_DODATNIOPIS"))
            Next
            DataSet1.AcceptChanges()
        End If

        If isLokacija = 1 Then
            Dim Artikal As classCjenovnik
            Dim myVrDokLokacija As String = CStr(VD)
            ' CStr of the enum gives its numeric text, and its second character is used as the
            ' document kind; for a value of 21 this yields "1".
            myVrDokLokacija = myVrDokLokacija.Substring(1, 1)
            For k = 0 To DataSet1.Tables(0).Rows.Count - 1
                Artikal = New classCjenovnik(CStr(DataSet1.Tables(0).Rows(k)("RMS_SIFRA")), CStr(SkladID), CShort(myVrDokLokacija))
                If Artikal IsNot Nothing Then
                    DataSet1.Tables(0).Rows(k)("ART_NAZIV") = DataSet1.Tables(0).Rows(k)("ART_NAZIV") & " - " & Artikal.Opis
                End If
            Next
            DataSet1.AcceptChanges()
        End If

        If isBarKod = 1 Then
            Dim strBarkod As String = ""

            For k = 0 To DataSet1.Tables(0).Rows.Count - 1
                strBarkod = NullToPrazno(DataSet1.Tables(0).Rows(k)("RMS_UNESENIBARKOD"))

                ' Rows without an entered bar code fall back to the article's first stored bar
                ' code.
                If strBarkod = "" Then
                    Dim DajArtBarkodovi As New classArtikalBarkodovi(CStr(DataSet1.Tables(0).Rows(k)("RMS_SIFRA")))

                    DataSet1.Tables(0).Rows(k)("ART_KATBR") = DajArtBarkodovi.DajPrviBarKod_LINQ
                    DajArtBarkodovi.Dispose()
                Else

                    DataSet1.Tables(0).Rows(k)("ART_KATBR") = strBarkod

                End If
            Next
            DataSet1.AcceptChanges()
        ElseIf isBarKod = 2 Then
            For k = 0 To DataSet1.Tables(0).Rows.Count - 1
                DataSet1.Tables(0).Rows(k)("ART_KATBR") = DataSet1.Tables(0).Rows(k)("RMS_ROK")
            Next
            DataSet1.AcceptChanges()
        End If

        RmIzvjestaji1.Tables.Clear()
        ' A copy is added because DataSet1 is disposed on the next line.
        RmIzvjestaji1.Tables.Add(DataSet1.Tables("RobnoTablica").Copy)
        DataSet1.Dispose()

        FixedResursi()

        Select Case VD
            Case VrsteDokumenata.MaloprodajneKalkulacije, VrsteDokumenata.OstaliDokumentiMaloprodaje
                lblSkladiste.Text = LR(1041, -1)

            Case VrsteDokumenata.ProizvodneKalkulacije, VrsteDokumenata.OstaliDokumentiProizvodnje
                lblSkladiste.Text = LR(1040, -1)

            Case VrsteDokumenata.VeleprodajneKalkulacije, VrsteDokumenata.OstaliDokumentiVeleprodaje
                lblSkladiste.Text = LR(1040, -1)
        End Select

        txtTitle.Text = Naslov
        lblBroj.Text = LR(369, -1)
        lblDatum.Text = LR(261, -1)
        lblObrJed.Text = LR(932, -1)

        lblDobavljac.Text = LR(497, -1)

        lblRBr.Text = LR(481, -1)
        lblSifra.Text = LR(181, -1)
        lblKataloski.Text = LR(340, -1)
        lblNaziv.Text = LR(336, -1) & " (" & LR(200, -1) & ")"
        lblJM.Text = LR(338, -1)
        lblKolicina.Text = LR(929, -1)
        lblPaketi.Text = LR(2038, -1)

        ' Document type 0 uses two signature captions and hides the middle one; other types show
        ' all three.
        If vrstaDok = 0 Then
            lblPrimio.Text = LR(2737, -1)
            lblKontrolisao.Text = LR(1227, -1)
            lblSredina.Visible = False
        Else
            lblPrimio.Text = LR(1226, -1)
            lblKontrolisao.Text = LR(2737, -1)
            lblSredina.Text = LR(1227, -1)
        End If

        If isBarKod = 1 Then
            lblKataloski.Text = LR(339, -1) 'barkod
        ElseIf isBarKod = 2 Then
            lblKataloski.Text = LR(1663, -1) 'rok
        End If

        ' gK sets the number of decimals shown for quantities; with gK = 3 the format becomes
        ' {0:n3}.
        fldKolicina.DataBindings(0).FormatString = "{0:n" & gK & "}"
    End Sub

       
    Private Sub FixedResursi()
        'Podaci o firmi
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

    ''' <summary>
    ''' Runs after each row's BeforePrint has filled the field, so it adds exactly the value that
    ''' was printed; non-numeric, infinite and NaN text is skipped.
    ''' </summary>
    Private Sub fldPaketi_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles fldPaketi.AfterPrint
        If Not IsNumeric(fldPaketi.Text) Then Exit Sub
        If Double.IsInfinity(fldPaketi.Text) Or Double.IsNaN(fldPaketi.Text) Then Exit Sub

        decTotalPaketa += Convert.ToDecimal(fldPaketi.Text)
    End Sub

    Private Sub fldPaketi_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles fldPaketi.BeforePrint
        Try
            ' Packages are quantity divided by package size; quantity 10 with size 4 prints 2.50.
            ' Text that cannot be converted falls to the catch and prints 0.00.
            fldPaketi.Text = FormatNumber(CDbl(fldKolicina.Text) / CDbl(fldPakovanje.Text), 2)
        Catch ex As Exception
            fldPaketi.Text = FormatNumber(0, 2)
        End Try
    End Sub

    Private Sub GFSuma_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GFSuma.BeforePrint
        ' Shows whatever the AfterPrint handler has summed over the rows printed before the
        ' footer.
        fldPaketiSUM.Text = FormatNumber(decTotalPaketa, 2)
    End Sub

    Private Sub fldKataloski_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles fldKataloski.BeforePrint
        If myIsBarKod = 2 AndAlso GetFirma.PracenjeFEFO = 3 Then
            Dim myRMS_SIFRA As String = GetCurrentColumnValue("RMS_SIFRA").ToString
            Dim myART_KATRB As String = GetCurrentColumnValue("ART_KATBR").ToString

            ' Only codes of length 11 that have a date are checked. Status 0 is clear, 1 is orange,
            ' and anything higher is red.
            If myRMS_SIFRA.Length = 11 AndAlso myART_KATRB <> "" Then
                ' The expiry date comes from ART_KATBR, which holds RMS_ROK under option 2, and is
                ' checked against the document and accompanying-document dates stored by the
                ' constructor.
                Select Case clsFEFO3.StatusStavke(myRMS_SIFRA, myDatDok, myDatDokPrateci, CDate(myART_KATRB), 6)
                    Case 0
                        fldKataloski.BackColor = Color.Transparent
                    Case 1
                        fldKataloski.BackColor = Color.Orange
                    Case Else
                        fldKataloski.BackColor = Color.Red
                End Select
            Else
                ' The colour is reset explicitly, because a red or orange back colour would
                ' otherwise carry over to the next row.
                fldKataloski.BackColor = Color.Transparent
            End If

        End If
    End Sub

End Class
