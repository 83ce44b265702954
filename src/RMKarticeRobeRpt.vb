' Builds a printable report from data fetched from a remote service. The constructor calls the
' service and receives a byte array, which it reads as DataSet XML or unzips first when the
' service flags it as compressed. It zeroes some value columns for users without profit rights,
' then copies the "KarticeRobe" table into the report's bound data set. After that it fills
' titles, captions, number formats and page-break behaviour, and FixedResursi adds the company and
' user header text. A service error ends the constructor early, so the captions stay at their
' designer defaults.
Imports DevExpress.XtraReports.UI

Partial Public Class RMKarticeRobeRpt
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' ProizvodjacNaziv is used only in the subtitle and is never sent to the service; svakaPosebno
    ''' only affects page layout.
    ''' </summary>
    Public Sub New(myVS As VrsteSkladista, NizSkladista As String, nizGrupa As String, odDatuma As Date, doDatuma As Date, saDnevnom As Boolean, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal ProizvodjacNaziv As String, VN As String, Samotekuci As Boolean, svakaPosebno As Boolean, saPredracunima As Boolean)
        InitializeComponent()
        Dim myDS As New DataSet("RMIzvjestaji1")

        Dim ws = New CloudRMServisi4.CloudRMServisi4Client() : ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : ws.ClientCredentials.UserName.Password = gAutoLoginPassword : ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        Dim errMsg As String = "", bRes() As Byte, fCompressed As Boolean
        Dim brojac As Integer = 0
        Try
            ' errMsg and fCompressed are read back after the call as outputs, so they must be
            ' checked before bRes is used.
            bRes = ws.RM_KarticeRobe_Report_PS(gFirmaGUID, myVS, NizSkladista, nizGrupa, odDatuma, doDatuma, saDnevnom, gLanguage, iProizvodjacVrsta, ProizvodjacSifra, VN, Samotekuci, saPredracunima, errMsg, fCompressed)
            ws.Close()
            ' A service-reported error is shown through MyNotePad and the constructor returns
            ' immediately, so the error text never reaches the title.
            If Not String.IsNullOrEmpty(errMsg) Then Call MyNotePad(errMsg) : Exit Sub
            If Not (bRes Is Nothing) Then

                Dim xmlStream As New System.IO.MemoryStream(bRes)

                If fCompressed Then
                    ' The DataSet created above is replaced by the one returned from the unzip
                    ' helper.
                    myDS = UnZip_MS_HDD(xmlStream)
                Else
                    myDS.ReadXml(xmlStream)
                End If

                xmlStream.Dispose()
            End If
        Catch ex As Exception
            ' Abort rather than Close, because a channel that threw may be faulted; the full
            ' exception text then becomes the report title below.
            ws.Abort()
            errMsg = ex.ToString
        End Try
        If errMsg <> "" Then
            Me.txtTitle.Text = errMsg : Exit Sub
        End If

        ' For users whose Profit right is 0, these three columns are zeroed in every row of the
        ' first table, before the copy below.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 AndAlso myDS.Tables.Count > 0 Then
            While brojac <= myDS.Tables(0).Rows.Count - 1
                myDS.Tables(0).Rows(brojac)("RMS_ULAZMARZAV") = 0D
                myDS.Tables(0).Rows(brojac)("RMS_IZLAZMARZAV") = 0D
                myDS.Tables(0).Rows(brojac)("NC") = 0D
                brojac = brojac + 1
            End While
        End If


        ' The copy is needed because myDS is disposed next. Without this table, the designer's
        ' data source is left unchanged.
        If myDS.Tables.Contains("KarticeRobe") Then
            RmIzvjestaji1.Tables.Clear()
            RmIzvjestaji1.Tables.Add(myDS.Tables("KarticeRobe").Copy)
        End If
        myDS.Dispose()

        Call FixedResursi()


        ' Any other warehouse kind leaves the title and txtSubTitle3 at their defaults, and the
        ' producer text below is then appended to the default.
        Select Case myVS
            Case VrsteSkladista.MaloprodajnoSkladiste
                Me.txtTitle.Text = LR(1604) & " - " & LR(86)
                Me.txtSubTitle3.Text = LR(1041) & ": " & NizSkladista
            Case VrsteSkladista.ProizvodnoSkladiste
                Me.txtTitle.Text = LR(1604) & " - " & LR(88)
                Me.txtSubTitle3.Text = LR(1040) & ": " & NizSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste
                Me.txtTitle.Text = LR(1604) & " - " & LR(73)
                Me.txtSubTitle3.Text = LR(1040) & ": " & NizSkladista
        End Select

        Me.txtSubTitle2.Text = LR(608) & " " & odDatuma & " " & LR(609) & " " & doDatuma
        Me.Valuta.Text = GetFirma.DomVal

        ' The decimal count comes from gK, so gK = 2 gives "{0:n2}" and 1234.5 prints as 1,234.50
        ' in an English culture.
        CType(fldUlaz, DevExpress.XtraReports.UI.XRControl).DataBindings(0).FormatString = "{0:n" & gK & "}"
        CType(fldIzlaz, DevExpress.XtraReports.UI.XRControl).DataBindings(0).FormatString = "{0:n" & gK & "}"
        CType(fldStanje, DevExpress.XtraReports.UI.XRControl).DataBindings(0).FormatString = "{0:n" & gK & "}"
        CType(fldNC, DevExpress.XtraReports.UI.XRControl).DataBindings(0).FormatString = "{0:n" & gNC & "}"

        Me.Vrsta.Text = LR(350)
        Me.Broj.Text = LR(369)
        Me.Datum.Text = LR(261)
        Me.Dokument.Text = LR(451)
        Me.Nalog.Text = LR(489)
        Me.ulaz.Text = LR(209)
        Me.izlaz.Text = LR(56)
        Me.stanje.Text = LR(921)
        Me.Kolicina.Text = LR(929)
        Me.duguje.Text = LR(453)
        Me.potrazuje.Text = LR(454)
        Me.Saldo.Text = LR(485)
        Me.vrijednost.Text = LR(1308)
        Me.ukalMarza.Text = LR(1606)
        Me.realMarza.Text = LR(1607)
        Me.ukalPorez.Text = LR(1028)
        Me.realPorez.Text = LR(1029)
        Me.Ukupno.Text = LR(557)

        If ProizvodjacSifra <> "" Then
            ' A kind of 0 selects one label, and every other value selects the alternative.
            If iProizvodjacVrsta = 0 Then
                Me.txtSubTitle3.Text = Me.txtSubTitle3.Text & "   " & LR(344) & ": " & ProizvodjacNaziv
            Else
                Me.txtSubTitle3.Text = Me.txtSubTitle3.Text & "   " & LR(1908) & ": " & ProizvodjacNaziv
            End If
        End If

        ' Each item's footer forces a new page after it, except the last one, so every item after
        ' the first starts a fresh page. Without the option the footer is not printed at all.
        If svakaPosebno Then
            GFSifra.PageBreak = PageBreak.AfterBandExceptLastEntry
        Else
            Me.GFSifra.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Builds the user line from the first name and the surname's initial. The current date and
    ''' time are added only when the company enables dates on documents.
    ''' </summary>
    Private Sub FixedResursi()

        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima Then
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub


End Class
