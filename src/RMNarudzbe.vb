' Builds a printable order report from data fetched from the CloudRM web service. The constructor
' loads the order's rows into a data set and rewrites each row of its "Faktura" table according to
' the string flags passed in. It copies that table into RmIzvjestaji1, then sets captions, number
' formats, band visibility and control layout from the same flags. The first row's KONTO is read
' inside the row loop and reused afterwards, for the place of issue and for choosing the header
' and footer source, so the loop must run before the ParMemo branch. If the service call fails,
' the constructor reports the error and returns early.
Imports System.IO
Imports LineWin.modPomocneFunkcije
Imports LineWin.modParametri
Imports LineWin.modPrint
Imports LineWin.modConstants

Partial Public Class RMNarudzbe
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Every option is a string flag compared against literals such as "0", "1", "2", "3" or "5",
    ''' so any unmatched value behaves like the fallback branch of its check. ParSortBy defaults to
    ''' a column name followed by ASC and is sent to the service as the ordering for the fetched
    ''' rows.
    ''' </summary>
    Sub New(PodVD As String, DokNaslov As String, FazID As Integer, Optional ByVal ParDok As String = "1", Optional ByVal ParMemo As String = "0",
        Optional ByVal ParBarKod As String = "0", Optional ByVal ParPrimalac As String = "0", Optional ByVal ParRok As String = "0", Optional ByVal ParMasaZapremina As String = "0",
        Optional ByVal ParDodatniOpis As String = "0", Optional ParSerijski As String = "0", Optional ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC", Optional ParPoGrupama As String = "0",
        Optional ParNeto As String = "0", Optional ParOznaka As String = "0")

        InitializeComponent()

        If gK > 3 Then myGK = 3 Else myGK = gK

        Dim DS As New DataSet("RMIzvjestaji1")
        ' The client logs in with the auto-login user name and password, and its endpoint address
        ' is resolved at run time for "CloudRM" instead of being read from the client's static
        ' configuration.
        Dim AzureWS As New LineWin.CloudRM.CloudRMClient
        AzureWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        AzureWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        AzureWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim Sort As String
        Dim normParam As String = String.Empty
        ' The sort text is encrypted before it is sent. normParam is passed into the call and then
        ' put in front of the result, so the service receives normParam followed by the encrypted
        ' text.
        Sort = EncryptString(ParSortBy, normParam)
        Sort = normParam & Sort

        Try
            ' On success the service result replaces the empty data set created above and the
            ' channel is closed. On any exception the channel is aborted instead, because a
            ' faulted WCF channel cannot be closed normally. The error is passed to
            ' GlobalServiceMessage and the constructor exits before any label or layout setup.
            DS = AzureWS.PrintNarudzba(gFirmaGUID, FazID, Sort)
            AzureWS.Close()
        Catch ex As Exception
            AzureWS.Abort()
            Call GlobalServiceMessage("RMNarudzba", ex.ToString)
            Exit Sub
        End Try


        Dim i As Integer, str1 As String, DodatniOpisStr As String, FAktor As Decimal = 1, FirmaKonto As Short = -1


        i = 0
        str1 = String.Empty
        DodatniOpisStr = String.Empty
        i = 0
        FAktor = 1
        FirmaKonto = -1
        ' The loop throws if the returned set has no "Faktura" table. If the table is empty, the
        ' body never runs: FirmaKonto stays -1 for the later lookups, and DetailReport keeps its
        ' designer visibility.
        For i = 0 To DS.Tables("Faktura").Rows.Count - 1
            'povuci iz prve stavke za firmu
            If i = 0 Then
                ' Only the first row supplies the account. A DBNull KONTO makes CShort throw.
                FirmaKonto = CShort(DS.Tables("Faktura").Rows(i)("KONTO"))
            End If
            If NullToPrazno(DS.Tables("Faktura").Rows(i)("KO")) <> "" Then
                DS.Tables("Faktura").Rows(i)("NAPOMENA") = DS.Tables("Faktura").Rows(i)("NAPOMENA")
            End If
            ' The discount fields are converted to display form before the ParNeto block, which
            ' may blank them, and before the description block, which reads POPUSTPOSRACUNICA.
            DS.Tables("Faktura").Rows(i)("POPUSTPOSRACUNICA") = classPolitike.BazaToDisplay_Broj(DS.Tables("Faktura").Rows(i)("POPUSTPOSRACUNICA"))
            DS.Tables("Faktura").Rows(i)("POPUSTOPIS") = classPolitike.BazaToDisplay_Naziv(DS.Tables("Faktura").Rows(i)("POPUSTOPIS"))

            ' For document type "3", nine money columns are divided by FAktor. Every other type
            ' instead has VALUTA overwritten with GetFirma.DomVal.
            If ParDok = "3" Then
                DS.Tables("Faktura").Rows(i)("CIJENABEZ") = DS.Tables("Faktura").Rows(i)("CIJENABEZ") / FAktor
                DS.Tables("Faktura").Rows(i)("CIJENAPOPUSTBEZ") = DS.Tables("Faktura").Rows(i)("CIJENAPOPUSTBEZ") / FAktor
                DS.Tables("Faktura").Rows(i)("POREZ") = DS.Tables("Faktura").Rows(i)("POREZ") / FAktor
                DS.Tables("Faktura").Rows(i)("CIJENASA") = DS.Tables("Faktura").Rows(i)("CIJENASA") / FAktor
                DS.Tables("Faktura").Rows(i)("CIJENAPOPUSTSA") = DS.Tables("Faktura").Rows(i)("CIJENAPOPUSTSA") / FAktor
                DS.Tables("Faktura").Rows(i)("IZNOSBEZ") = DS.Tables("Faktura").Rows(i)("IZNOSBEZ") / FAktor
                DS.Tables("Faktura").Rows(i)("IZNOSSA") = DS.Tables("Faktura").Rows(i)("IZNOSSA") / FAktor
                DS.Tables("Faktura").Rows(i)("UPLATA") = DS.Tables("Faktura").Rows(i)("UPLATA") / FAktor
                DS.Tables("Faktura").Rows(i)("OSNOVICA") = DS.Tables("Faktura").Rows(i)("OSNOVICA") / FAktor
            Else
                DS.Tables("Faktura").Rows(i)("VALUTA") = GetFirma.DomVal
            End If

            DS.Tables("Faktura").Rows(i)("NACINPLACANJA") = GetNacinPlacanja(DS.Tables("Faktura").Rows(i)("NACINPLACANJA"))
            ' Every row receives the place of issue looked up from the first row's account.
            DS.Tables("Faktura").Rows(i)("MJESTOIZDAVANJA") = GetMjestoIzdavanja(FirmaKonto)

            If ParNeto = "1" Then
                DS.Tables("Faktura").Rows(i)("CIJENABEZ") = DS.Tables("Faktura").Rows(i)("CIJENAPOPUSTBEZ")
                DS.Tables("Faktura").Rows(i)("CIJENASA") = DS.Tables("Faktura").Rows(i)("CIJENAPOPUSTSA")
                DS.Tables("Faktura").Rows(i)("POPUSTPOSRACUNICA") = String.Empty
                DS.Tables("Faktura").Rows(i)("POPUSTOPIS") = String.Empty
                DS.Tables("Faktura").Rows(i)("POPUST") = 0D
                DS.Tables("Faktura").Rows(i)("POPUSTPOS") = 0D
            End If

            ' DetailReport visibility is set again on each row, but the flag is the same for every
            ' row, so all rows set the same value.
            If ParDodatniOpis = "1" Then
                DetailReport.Visible = True

                DodatniOpisStr = DS.Tables("Faktura").Rows(i)("ARTIKAL_KAT") & " "
                ' When ParNeto is "1", this field was cleared above, so no discount part is added.
                If DS.Tables("Faktura").Rows(i)("POPUSTPOSRACUNICA") <> "" Then
                    DodatniOpisStr = DodatniOpisStr & ", " & LR(1077) & ":" & DS.Tables("Faktura").Rows(i)("POPUSTPOSRACUNICA") & "%"
                End If

                If ParSerijski = "1" Then
                    ' Serial number and warranty are appended only when their trimmed text is not
                    ' empty.
                    If NullToPrazno(DS.Tables("Faktura").Rows(i)("SERBR").ToString.Trim) <> "" Then DodatniOpisStr = DodatniOpisStr & ", " & LR(1273) & ":" & DS.Tables("Faktura").Rows(i)("SERBR")
                    If NullToPrazno(DS.Tables("Faktura").Rows(i)("GARANCIJA").ToString.Trim) <> "" Then DodatniOpisStr = DodatniOpisStr & ", " & LR(345) & ":" & DS.Tables("Faktura").Rows(i)("GARANCIJA")
                End If
                ' The shelf-life part is appended whenever the flag is set, even if ROKTRAJANJA is
                ' empty.
                If ParRok = "1" Then DodatniOpisStr = DodatniOpisStr & ", " & LR(1663) & ":" & DS.Tables("Faktura").Rows(i)("ROKTRAJANJA")
                If ParMasaZapremina = "1" Then
                    ' Mass is shown as net/gross with two decimals when either value is non-zero.
                    ' For example, MASA 1.5 and MASABRUTO 0 give "1.50/0.00", using the current
                    ' culture's separators. Volume is added only when it is non-zero.
                    If (DS.Tables("Faktura").Rows(i)("MASA") <> 0 Or DS.Tables("Faktura").Rows(i)("MASABRUTO") <> 0) Then DodatniOpisStr = DodatniOpisStr & ", " & LR(342) & ":" & FormatNumber(DS.Tables("Faktura").Rows(i)("MASA"), 2) & "/" & FormatNumber(DS.Tables("Faktura").Rows(i)("MASABRUTO"), 2)
                    If DS.Tables("Faktura").Rows(i)("ZAPREMINA") <> 0 Then DodatniOpisStr = DodatniOpisStr & ", " & LR(1779) & ":" & FormatNumber(DS.Tables("Faktura").Rows(i)("ZAPREMINA"), 2)
                End If

                ' There are three barcode modes. Mode "1" uses the row's own barcode and skips it
                ' when blank. Mode "2" appends GetBarKodNiz for the article code even when that
                ' result is empty. Mode "3" appends the first barcode from a classArtikalBarkodovi
                ' instance, which is disposed right after each row.
                If ParBarKod = "1" Then
                    If NullToPrazno(DS.Tables("Faktura").Rows(i)("ARTIKAL_BARKOD")) <> "" Then DodatniOpisStr = DodatniOpisStr & ", " & LR(339) & ":" & DS.Tables("Faktura").Rows(i)("ARTIKAL_BARKOD")
                ElseIf ParBarKod = "2" Then
                    DodatniOpisStr = DodatniOpisStr & ", " & LR(339) & ":" & GetBarKodNiz(DS.Tables("Faktura").Rows(i)("ARTIKAL_SIFRA"))
                ElseIf ParBarKod = "3" Then
                    Dim Bar As New classArtikalBarkodovi(DS.Tables("Faktura").Rows(i)("ARTIKAL_SIFRA"))
                    DodatniOpisStr = DodatniOpisStr & ", " & LR(339) & ":" & Bar.DajPrviBarKod_LINQ()
                    Bar.Dispose()
                End If
                If ParDok = "5" Then
                    If DS.Tables("Faktura").Rows(i)("TROSARINA") <> 0 Then DodatniOpisStr = DodatniOpisStr & ", " & LR(1932) & ":" & FormatNumber(DS.Tables("Faktura").Rows(i)("TROSARINA"), 2)
                End If

                DS.Tables("Faktura").Rows(i)("DODATNIOPIS") = DodatniOpisStr & " " & DS.Tables("Faktura").Rows(i)("DODATNIOPIS")
            Else
                DetailReport.Visible = False
            End If

        Next

        ' The report's own data set is emptied and receives a copy of the table. Adding the
        ' original would throw, because a DataTable can belong to only one DataSet, and the copy
        ' also stays valid after the source set is disposed on the next line.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DS.Tables("Faktura").Copy)
        DS.Dispose()

        lblFirmaNaziv.Text = GetFirma.FirmaIme
        lblFirmaAdresa.Text = GetFirma.Adresa
        lblFirmaZipGrad.Text = GetFirma.ZIP & " " & GetFirma.GradIme
        lblFirmaTel.Text = "Tel:" & GetFirma.Tel
        lblFirmaEMail.Text = GetFirma.Email
        lblFirmaWWW.Text = GetFirma.WWWW
        lblFirmaJIB.Text = GetFirma.JIB
        lblFirmaSud.Text = GetFirma.SUD
        lblRacun1.Text = GetFirma.BankaPlate & " " & GetFirma.RacunPlate

        lblFaktura.Text = DokNaslov
        lblKupac.Text = LR(1190) & ":"
        lblPrimalac.Text = LR(686) & ":"
        lblDatum.Text = LR(261) & ":"
        lblNacinPlacanja.Text = LR(1271) & ":"
        lblMjestoIzdavanja.Text = LR(2160) & ":"
        lblKomercijalist.Text = LR(932) & ":"

        lblRBr.Text = LR(2734)
        lblARTIKAL.Text = LR(346)
        lblSIFRA.Text = LR(181)
        lblNAZIV.Text = LR(336)
        lblJM.Text = LR(1073)
        lblKOL.Text = LR(929)
        lblCIJENABEZ.Text = LR(1995)
        lblCIJENASA.Text = LR(1998)
        lblPOPUST.Text = LR(1077) & " %"
        lblCIJENAPOPUSTBEZ.Text = LR(922) & " - " & LR(1077)
        lblCijenaPopustSa.Text = LR(922) & " - " & LR(1077)
        lblCijenaBezCijena.Text = LR(922)
        lblCijenaSaCijena.Text = LR(922)
        lblPOREZ.Text = LR(1970)
        lblPorezIznos.Text = LR(709)
        lblIZNOSBEZ.Text = LR(2031)
        lblIZNOSSA.Text = LR(2032)

        lbsZaokruzenje.Text = LR(2735) & ":"
        lbsIZNOSBEZ.Text = LR(2031) & ":"
        lbsPOREZ.Text = LR(823) & ":"
        lbsIZNOSSA.Text = LR(2032) & ":"
        lbsPopust.Text = LR(557) & " " & LR(1077) & ":"
        lbsUplata.Text = LR(1430) & ":"
        lbsZaPlatiti.Text = LR(1431) & ":"

        lblKorisnik.Text = "lorneTra Cloud korisnik:" & GetFirma.FirmaIme
        lblPNB.Text = LR(699) & ": "
        lblOsnovica.Text = LR(2036) & ": "

        lblZapremina.Text = LR(1779) & ":"
        lblMasa.Text = LR(342) & ":"
        lblTrosarina.Text = LR(1932) & ":"
        lblPrelevman.Text = LR(2026) & ":"

        ' Each field's first data binding gets its format string. Quantity uses myGK decimals, the
        ' two tax-exclusive unit prices use gZ decimals, and every other field uses 2. With myGK
        ' 3, a quantity of 1234.5 prints as "1,234.500" under an en-US culture.
        fldKOL.DataBindings(0).FormatString = "{0:n" & myGK & "}"
        fldPopust.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldPOREZ.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldCIJENABEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldCIJENAPOPUSTBEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldIZNOSBEZ.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldCIJENASA.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldCIJENAPOPUSTSA.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldIZNOSSA.DataBindings(0).FormatString = "{0:n" & 2 & "}"

        'prilagodba formata izvjestaja vs param za ispis mase/zapremine
        If ParMasaZapremina = "0" Then
            ' When mass/volume printing is off, its summary labels and totals are hidden.
            lblZapremina.Visible = False
            sumZapremina.Visible = False
            lblMasa.Visible = False
            sumMasa.Visible = False
            sumMasaBruto.Visible = False
        End If
        'prilagodba formata izvjestaja vs param. trosarina/prelevman
        If ParDok <> "5" Then
            lblTrosarina.Visible = False
            sumTrosarina.Visible = False
            lblPrelevman.Visible = False
            sumPrelevman.Visible = False
            ' The note field moves up into the space left by the hidden excise label. If
            ' mass/volume is also hidden, the second assignment overrides the first and moves it
            ' to the volume label's Y. Converting to Point drops any fractional part of Y.
            fldNapomena.LocationF = New Point(0, CInt(lblTrosarina.LocationF.Y))
            If ParMasaZapremina = "0" Then fldNapomena.LocationF = New Point(0, CInt(lblZapremina.LocationF.Y))
        End If
        'prilagodba formata izvjestaja vs param. grupisanje po grupama
        If ParPoGrupama = "0" Then
            ' When grouping is off, the group header and footer bands are removed from the report
            ' entirely rather than just hidden.
            Bands.Remove(GHGrupa)
            Bands.Remove(GFGrupa)
        Else
            GHGrupa.Visible = True
        End If
        'prilagodba formata izvjestaja vs param. primalac
        If ParPrimalac = "0" Then
            ' The recipient panel and its caption are hidden unless the recipient flag is set.
            pnlPrimalac.Visible = False
            lblPrimalac.Visible = False
        End If
        If ParNeto = "1" Then
            ' In net mode the discount columns are hidden. The remaining tax-exclusive and
            ' tax-inclusive price fields are moved to fixed positions and widened to fill the
            ' freed space.
            lblCIJENASA.HeightF = 46.48
            fldCIJENAPOPUSTSA.LocationF = New Point(555, 0)
            fldCIJENAPOPUSTSA.WidthF = 97.21

            lblCijenaSaCijena.Visible = False
            lblCijenaPopustSa.Visible = False
            fldCIJENASA.Visible = False
            lblCijenaBezCijena.Visible = False
            lblPOPUST.Visible = False
            lblCIJENAPOPUSTBEZ.Visible = False
            lblCIJENABEZ.HeightF = 46.48
            fldCIJENABEZ.Visible = False
            fldPopust.Visible = False
            fldCIJENAPOPUSTBEZ.LocationF = New Point(335, 0)
            fldCIJENAPOPUSTBEZ.WidthF = 147.81

            lbsPopust.Visible = False
            sumPOPUST.Visible = False
        End If

        ' Mode "0" loads header and footer images from the user's Documents folder. The file names
        ' are the first 10 characters of gFirmaGUID, then "_H" or "_F", then the image extension.
        ' When the classSklad instance reports SKH_InUse, "_<account>" is inserted before the
        ' extension: for account 12 the header file becomes "<first10>_H_12<ext>".
        If ParMemo = "0" Then 'Logo - PB
            GHLogo.Visible = True : GHPredefinisano.Visible = False : GHRTF.Visible = False
            GFLogo.Visible = True

            Dim mStrmHeader As New MemoryStream, mStrmFooter As New MemoryStream
            Dim SK As New classSklad(FirmaKonto)
            Dim DataDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            ' A trailing separator is added so the plain concatenations below produce paths inside
            ' the folder.
            If Not DataDir.EndsWith(IO.Path.DirectorySeparatorChar) Then DataDir &= IO.Path.DirectorySeparatorChar
            Try
                If SK.SKH_InUse Then
                    If IO.File.Exists(DataDir & gFirmaGUID.Substring(0, 10) & "_H_" & FirmaKonto & GetFirma.ImageExtenzija) Then
                        mStrmHeader = New MemoryStream(IO.File.ReadAllBytes(DataDir & gFirmaGUID.Substring(0, 10) & "_H_" & FirmaKonto & GetFirma.ImageExtenzija))
                        mStrmHeader.Position = 0
                    End If
                    If IO.File.Exists(DataDir & gFirmaGUID.Substring(0, 10) & "_F_" & FirmaKonto & GetFirma.ImageExtenzija) Then
                        mStrmFooter = New MemoryStream(IO.File.ReadAllBytes(DataDir & gFirmaGUID.Substring(0, 10) & "_F_" & FirmaKonto & GetFirma.ImageExtenzija))
                        mStrmFooter.Position = 0
                    End If
                Else 'Load pozadinu za firmu
                    If IO.File.Exists(DataDir & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then
                        mStrmHeader = New MemoryStream(IO.File.ReadAllBytes(DataDir & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija))
                        mStrmHeader.Position = 0
                    End If
                    If IO.File.Exists(DataDir & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija) Then
                        mStrmFooter = New MemoryStream(IO.File.ReadAllBytes(DataDir & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija))
                        mStrmFooter.Position = 0
                    End If
                End If

                If mStrmHeader.Length > 0 Then PBTop.Image = Image.FromStream(mStrmHeader)
                ' A missing header file leaves PBTop unchanged, while a missing footer file hides
                ' the footer band. Exceptions while loading are caught and ignored, and the
                ' classSklad instance is disposed in Finally either way.
                If mStrmFooter.Length > 0 Then PBBottom.Image = Image.FromStream(mStrmFooter) Else GFLogo.Visible = False
            Catch ex As Exception
            Finally

                SK.Dispose()
            End Try


        ElseIf ParMemo = "1" Then
            ' Mode "1" shows only the predefined header band, filled from the classSklad instance
            ' when it reports SKH_InUse and otherwise from GetFirma.
            GHLogo.Visible = False : GFLogo.Visible = False : GHRTF.Visible = False : GHPredefinisano.Visible = True
            ''preuzimanje firme zahtjevsklad
            Dim SK As New classSklad(FirmaKonto)
            If SK.SKH_InUse Then
                lblFirmaNaziv.Text = SK.SKH_Naziv
                lblFirmaAdresa.Text = SK.SKH_Adresa
                lblFirmaZipGrad.Text = SK.SKH_ZIP & " " & SK.SKH_GradIme
                lblFirmaTel.Text = "Tel:" & SK.SKH_Telefon
                lblFirmaEMail.Text = SK.SKH_Email
                lblFirmaWWW.Text = SK.SKH_WWW
                lblFirmaJIB.Text = SK.SKH_JIB
                lblFirmaSud.Text = SK.SKH_SUD
                lblRacun1.Text = SK.SKH_Racun
            End If
            SK.Dispose()
        ElseIf ParMemo = "2" Then
            ' Mode "2" shrinks both image boxes to height 1 with no borders and sizes the logo
            ' bands as blank space instead.
            Dim HasVisinaGare As Decimal = 0
            GHLogo.Visible = True : GFLogo.Visible = True : GHPredefinisano.Visible = False : GHRTF.Visible = False
            PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None : PBTop.HeightF = 1 : PBBottom.Borders = DevExpress.XtraPrinting.BorderSide.None : PBBottom.HeightF = 1

            Dim SK As New classSklad(FirmaKonto)
            If SK.SKH_InUse Then
                ' Band height is the stored height times KOEFREPORTS minus 40, clamped at zero.
                ' For example, a product of 30 gives 30 - 40 = -10, which becomes 0. The footer
                ' picture box follows the footer band's height.
                HasVisinaGare = (SK.SKH_VisinaHeadera * KOEFREPORTS) - 40
                If HasVisinaGare < 0 Then HasVisinaGare = 0
                GHLogo.HeightF = HasVisinaGare

                HasVisinaGare = (SK.SKH_VisinaFootera * KOEFREPORTS) - 40
                If HasVisinaGare < 0 Then HasVisinaGare = 0
                GFLogo.HeightF = HasVisinaGare : PBBottom.HeightF = HasVisinaGare
            Else
                ' When the classSklad instance is not in use, the heights come from GetFirma's
                ' header and footer values, computed and clamped the same way.
                HasVisinaGare = (GetFirma.VisinaHeader * KOEFREPORTS) - 40
                If HasVisinaGare < 0 Then HasVisinaGare = 0
                GHLogo.HeightF = HasVisinaGare
                HasVisinaGare = (GetFirma.VisinaFooter * KOEFREPORTS) - 40
                If HasVisinaGare < 0 Then HasVisinaGare = 0
                GFLogo.HeightF = HasVisinaGare : PBBottom.HeightF = HasVisinaGare
            End If
            SK.Dispose()
        End If


        ' Marking mode "0" shows a red caption and "1" a blue one. Mode "2" clears the text, and
        ' any other value shows a green caption.
        If ParOznaka = "0" Then
            lblOznaka.ForeColor = Color.Red
            lblOznaka.Text = LR(1528)
        ElseIf ParOznaka = "1" Then
            lblOznaka.ForeColor = Color.Blue
            lblOznaka.Text = LR(1529)
        ElseIf ParOznaka = "2" Then
            lblOznaka.Text = ""
        Else
            lblOznaka.ForeColor = Color.Green
            lblOznaka.Text = LR(1329)
        End If

    End Sub


End Class
