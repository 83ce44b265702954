Public Class RMLagerLista

    ''' <summary>
    ''' VrstaArtikla, IsEUR and BarKod are never sent to the service; they only change the returned
    ''' rows locally, while Grupa_Proizvodjac, VrstaCijene and VrstaJM also drive layout and
    ''' headers.
    ''' </summary>
    Public Sub New(ByVal Sklad As Int16, ByVal NizGrupa As String, ByVal WithDnevna As Boolean,
                   ByVal VrstaStanja As Int16, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date,
                   ByVal VrstaCijene As Int16, ByVal VrstaJM As Int16, ByVal Grupa_Proizvodjac As Int16,
                   ByVal BarKod As Boolean, Optional ByVal IsEUR As Boolean = False, Optional ByVal VrstaArtikla As Int16 = 0, Optional ByVal VPCBruto As Int16 = 0)

        MyBase.New()

        '
        ' Required for Windows Form Designer support
        '
        InitializeComponent()

        Dim RDS As New DataSet("Izvjestaji1")

        Dim _CloudRM As New CloudRM.CloudRMClient()

        _CloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint is resolved at runtime from the URI configured under "CloudRM", overriding
        ' whatever address the client was built with.
        _CloudRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))

        Dim strMessage As String = ""

        Dim _Sklad As New classSklad(Sklad)
        ' The licence flag is sent to the service as 1 or 0, not as a Boolean.
        Dim _ImaLicencuWP As Int16 = 0

        If modPomocneFunkcije.ImaLicencuLomPoslova Then
            _ImaLicencuWP = 1
        End If

        Try
            ' RDS is replaced by the service result, so the DataSet created above is discarded.
            RDS = _CloudRM.Report_LagerLista(gFirmaGUID, Sklad, NizGrupa, WithDnevna, VrstaStanja, SortPoNazivu, NaDan,
                                             VrstaCijene, VrstaJM, _ImaLicencuWP, Grupa_Proizvodjac, VPCBruto, strMessage)
            ' Close is used only on success; the catch uses Abort, since closing a faulted WCF
            ' channel can itself throw.
            _CloudRM.Close()

            If Not String.IsNullOrEmpty(strMessage) Then
                modPomocneFunkcije.WarningMessage(strMessage)
                Return
            End If

        Catch ex As Exception
            _CloudRM.Abort()
            GlobalServiceMessage("RMLagerListaReport", ex.ToString)
            Return
        End Try

        If VrstaArtikla = 1 Then
            ' The loop runs backwards so RemoveAt never shifts rows not yet visited; with rows 0
            ' to 2, removing row 2 leaves 0 and 1 where they were.
            For g As Integer = RDS.Tables(0).Rows.Count - 1 To 0 Step -1
                If Not RDS.Tables(0).Rows(g)("ART_VRSTA") = "346" Then
                    RDS.Tables(0).Rows.RemoveAt(g)
                End If
            Next
            RDS.AcceptChanges()
        End If

        If VrstaArtikla = 2 Then
            For g As Integer = RDS.Tables(0).Rows.Count - 1 To 0 Step -1
                If Not RDS.Tables(0).Rows(g)("ART_VRSTA") = "348" Then
                    RDS.Tables(0).Rows.RemoveAt(g)
                End If
            Next
            RDS.AcceptChanges()
        End If

        ' Both price and input value are divided by 1.95583, so 195.583 becomes 100; quantities
        ' and row count are untouched.
        If IsEUR = True Then
            For d As Integer = 0 To RDS.Tables(0).Rows.Count - 1
                RDS.Tables(0).Rows(d).Item("RMS_NC") = RDS.Tables(0).Rows(d).Item("RMS_NC") / 1.95583D
                RDS.Tables(0).Rows(d).Item("RMS_ULAZNV") = RDS.Tables(0).Rows(d).Item("RMS_ULAZNV") / 1.95583D
            Next
        End If

        ' Any non-zero grouping choice removes the GHKat band from the layout.
        If Grupa_Proizvodjac > 0 Then
            Bands.Remove(GHKat)
        End If

        lblKatBr.Text = LR(340)

        ' XrLabel3 is narrowed to 78.82 and XrLabel6, bound to ART_ZAMJENSKI, sits beside it at x
        ' 78.82 with width 149.65; the header labels get the same widths so headers line up with
        ' the columns.
        If Grupa_Proizvodjac = 2 Then
            XrLabel3.SizeF = New SizeF(78.82!, 16.0!)
            XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_ZAMJENSKI")})
            XrLabel6.Font = New Font("Tahoma", 8.0!)
            XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(78.82!, 0)
            XrLabel6.SizeF = New SizeF(149.65!, 16.0!)

            lblSifra.SizeF = New SizeF(78.82!, 43.83!)
            lblKatBr.SizeF = New SizeF(149.65!, 43.83!)
            lblKatBr.LocationFloat = New DevExpress.Utils.PointFloat(78.82!, 0)

            lblKatBr.Text = "Zamjenski / Klasa"
        End If

        ' Applies the same layout when the licence is present; if both blocks run, this later
        ' header text is the one shown.
        If ImaLicencuLomPoslova() Then
            XrLabel3.SizeF = New SizeF(78.82!, 16.0!)
            XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_ZAMJENSKI")})
            XrLabel6.Font = New Font("Tahoma", 8.0!)
            XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(78.82!, 0)
            XrLabel6.SizeF = New SizeF(149.65!, 16.0!)

            lblSifra.SizeF = New SizeF(78.82!, 43.83!)
            lblKatBr.SizeF = New SizeF(149.65!, 43.83!)
            lblKatBr.LocationFloat = New DevExpress.Utils.PointFloat(78.82!, 0)

            lblKatBr.Text = "Zamjenska-Šifra"
        End If

        If BarKod Then

            Dim StringBarkodovi As String = ""
            Dim a As Integer = 0

            ' Each row's name gets its code appended, then RMS_SIFRA is replaced by all barcodes
            ' joined by line breaks, so barcodes A and B print as "A", newline, "B". Rows with no
            ' barcodes keep the code in RMS_SIFRA.
            For i As Integer = 0 To RDS.Tables(0).Rows.Count - 1

                RDS.Tables(0).Rows(i).Item("ART_NAZIV") = RDS.Tables(0).Rows(i).Item("ART_NAZIV") & " " & RDS.Tables(0).Rows(i).Item("RMS_SIFRA")

                Dim _skladnikTable As New DataTable
                ' The barcode lookup runs once per row, so its cost grows with the row count.
                _skladnikTable = classArtikalBarkodovi.DajSveBarkodove_Linq(RDS.Tables(0).Rows(i).Item("RMS_SIFRA"))

                If Not _skladnikTable Is Nothing Then
                    If _skladnikTable.Rows.Count > 0 Then
                        For a = 0 To _skladnikTable.Rows.Count - 1
                            If a = 0 Then
                                StringBarkodovi = _skladnikTable.Rows(a).Item("ART_BARKOD")
                            Else
                                StringBarkodovi = StringBarkodovi & vbNewLine & _skladnikTable.Rows(a).Item("ART_BARKOD")
                            End If
                        Next

                        RDS.Tables(0).Rows(i).Item("RMS_SIFRA") = StringBarkodovi

                    End If
                End If

            Next i
            RDS.AcceptChanges()

        End If

        Me.RmIzvjestaji1.Tables.Clear()

        ' A copy is added because RDS is disposed next; the table must be named RobnoTablica to
        ' match the bindings such as "RobnoTablica.ART_ZAMJENSKI".
        Me.RmIzvjestaji1.Tables.Add(RDS.Tables("RobnoTablica").Copy)

        RDS.Dispose()

        ' Warehouse types 1, 2 and 3 choose title and subtitle; any other type leaves both as
        ' designed.
        Select Case _Sklad.VrstaSkladista
            Case 1 'MP
                txtTitle.Text = LR(1487) & " - " & LR(73)
                txtSubTitle.Text = LR(1040) & ": " & Sklad & " - " & _Sklad.NazivSkladista & "     " & LR(104) & ":" & FormatDateTime(NaDan, DateFormat.ShortDate)
            Case 2 'VP
                txtTitle.Text = LR(1487) & " - " & LR(86)
                txtSubTitle.Text = LR(1041) & ": " & Sklad & " - " & _Sklad.NazivSkladista & "     " & LR(104) & ":" & FormatDateTime(NaDan, DateFormat.ShortDate)
            Case 3 'PR
                txtTitle.Text = LR(1487) & " - " & LR(88)
                txtSubTitle.Text = LR(1040) & ": " & Sklad & " - " & _Sklad.NazivSkladista & "     " & LR(104) & ":" & FormatDateTime(NaDan, DateFormat.ShortDate)
        End Select

        _Sklad.Dispose()

        If IsEUR = True Then
            txtTitle.Text = txtTitle.Text & " (EUR)"
        End If

        FixedResursi()

        If BarKod = False Then
            lblSifra.Text = LR(181)
        Else
            lblSifra.Text = LR(339)
        End If

        lblNaziv.Text = LR(1118)
        lblStanje.Text = LR(921)
        lblUkupno.Text = LR(557)

        ' Types 0 and 1 take their decimal count from gNC and gZ, while any other value falls back
        ' to two decimals.
        If VrstaCijene = 0 Then
            lblCijena.Text = LR(1081)
            lblSaldo.Text = LR(741)
            fldCijena.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        ElseIf VrstaCijene = 1 Then
            lblCijena.Text = LR(1215)
            lblSaldo.Text = LR(1209)
            fldCijena.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        Else
            lblCijena.Text = LR(1216)
            lblSaldo.Text = LR(1210)
            fldCijena.DataBindings(0).FormatString = "{0:n2}"
        End If

        fldStanje.DataBindings(0).FormatString = "{0:n" & gK & "}"

        ' Values outside 1 to 4 keep the stock header set above.
        If VrstaJM <> 0 Then
            Select Case VrstaJM
                Case 1
                    lblStanje.Text = LR(778) & " " & LR(783)
                Case 2
                    lblStanje.Text = LR(824) & " " & LR(783)
                Case 3
                    lblStanje.Text = LR(1779)
                    ' For this one firm identifier, the header is replaced by "m2".
                    If GetFirma.JIB = "4202001540005" Then
                        lblStanje.Text = "m2"
                    End If
                Case 4
                    lblStanje.Text = LR(2038)
            End Select

        End If

        ' The suffix is added only after the price header has been chosen above, so it extends
        ' that text.
        If VrstaCijene = 1 AndAlso VPCBruto = 1 Then
            lblCijena.Text = lblCijena.Text & " Bruto"

        End If

    End Sub

#Region "Private Subs"

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The timestamp is appended only when the firm setting asks for it; the surname is cut to
        ' its initial, so first name Jane and surname Doe give "Jane D. ".
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If

    End Sub

#End Region

End Class
