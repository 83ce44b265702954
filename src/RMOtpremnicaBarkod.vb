' Builds a printable delivery note with barcodes by fetching one document's rows from the CloudRM
' web service into a DataTable and reshaping it for the report. The constructor renames service
' columns to the generic names the report fields bind to, enriches each row, and sums mass and
' volume. It then fills the company, buyer and header areas and hands the table to the report's
' dataset. The helper functions map delivery codes to text, pick the place of issue and stamp the
' footer; the constructor calls them while the report is being built.
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports System.ServiceModel



''' <summary>
''' Report class whose whole setup runs in the constructor; nothing is loaded later, so a finished
''' instance is ready to preview or print.
''' </summary>
Public Class RMOtpremnicaBarkod

    ''' <summary>
    ''' Decimal places used for quantities, capped at 3 by the constructor.
    ''' </summary>
    Dim myGK As Short

    ''' <summary>
    ''' Five delivery status texts, each prefixed by its index ("0." to "4.") so that an index
    ''' passed to Isporuke_GetStatusIsporuke_Naziv matches its prefix.
    ''' </summary>
    ReadOnly nizIsporukeStatus() As String = {"0." & LR(1152), "1." & LR(1153), "2." & LR(1154), "3." & LR(2343), "4." & LR(1155)}

    ''' <summary>
    ''' The "0"/"1" string options act as flags; ParRok also accepts "42" and "43", and ParSortBy is
    ''' the ORDER BY clause sent to the service.
    ''' </summary>
    Public Sub New(ByVal DokNaslov As String, ByVal FazID As Integer, Optional ByVal ParDodatniOpis As String = "0", Optional ByVal ParMasaZapremina As String = "0", Optional ByVal ParRok As String = "0", Optional ByVal ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC", Optional ByVal ParMemo As String = "0", Optional ByVal ParKupac As String = "0")
        MyBase.New()

        InitializeComponent()

        ' Example: gK = 5 gives myGK = 3, so quantities print as "{0:n3}"; gK = 2 stays 2.
        If gK > 3 Then
            myGK = 3
        Else
            myGK = gK
        End If

        Dim rm_dataset As DataTable = New DataTable

        ' The service client logs in with the auto-login user and gets its endpoint from the
        ' configured "CloudRM" service address.
        Dim RMSSL As New LineWin.CloudRM.CloudRMClient
        RMSSL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RMSSL.ClientCredentials.UserName.Password = gAutoLoginPassword

        RMSSL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim SortString As String
        Dim KeyString As String = String.Empty
        ' The sort clause is sent encrypted, with whatever KeyString holds after EncryptString
        ' placed in front of the cipher text.
        SortString = EncryptString(ParSortBy, KeyString)
        SortString = KeyString & SortString

        Try
            ' The first returned table is copied so it can be reshaped freely once the client is
            ' closed.
            rm_dataset = RMSSL.PrintFaktura(gFirmaGUID, FazID, SortString).Tables(0).Copy
            RMSSL.Close()

        Catch ex As System.Net.WebException
            RMSSL.Abort()
            GlobalWebServiceMessage() : Exit Sub
        Catch ex As Exception
            RMSSL.Abort()
            GlobalServiceMessage("RMOtpremnica", ex.ToString) : Exit Sub
        End Try

        ' FB1 to FB7 are added as empty string columns so that bindings to them resolve, even
        ' though the buyer block below writes its text straight into fields.
        rm_dataset.Columns.Add("FB1", GetType(String))
        rm_dataset.Columns.Add("FB2", GetType(String))
        rm_dataset.Columns.Add("FB3", GetType(String))
        rm_dataset.Columns.Add("FB4", GetType(String))
        rm_dataset.Columns.Add("FB5", GetType(String))
        rm_dataset.Columns.Add("FB6", GetType(String))
        rm_dataset.Columns.Add("FB7", GetType(String))

        ' The detail band that shows DODATNIOPIS is printed only when ParDodatniOpis is "1".
        If ParDodatniOpis = "1" Then
            DetailReport.Visible = True
        Else
            DetailReport.Visible = False
        End If

        ' Service columns are renamed to the ST/BR/FA names the report fields are bound to, so a
        ' renamed column here must match a binding in the layout.
        rm_dataset.Columns.Item("ARTIKAL_SIFRA").ColumnName = "ST1"
        rm_dataset.Columns.Item("ARTIKAL_BARKOD").ColumnName = "ST2"
        rm_dataset.Columns.Item("ARTIKAL_NAZIV").ColumnName = "ST3"
        rm_dataset.Columns.Item("ARTIKAL_JM").ColumnName = "ST4"
        fldST4.StylePriority.UseTextAlignment = False
        fldST4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        rm_dataset.Columns.Item("LOKACIJA").ColumnName = "ST5"
        rm_dataset.Columns.Item("KOL").ColumnName = "BR1"
        ' The quantity format is set on the first binding of fldBR1, e.g. myGK = 2 gives "{0:n2}".
        fldBR1.DataBindings.Item(0).FormatString = "{0:n" & myGK & "}"
        rm_dataset.Columns.Item("PAKOVANJE").ColumnName = "BR2"
        rm_dataset.Columns.Item("PRIMALAC_OPIS").ColumnName = "FA1"


        Dim softopis As String = String.Empty
        Dim masaRBCount As Decimal = 0
        Dim masaBrutoRBCount As Decimal = 0
        Dim zapreminaRBCount As Decimal = 0
        Dim PARTNER_KONTO As Short = -1
        Dim PARTNER_SIFRA As String = ""
        Dim ISPORUKA_VRSTA As String = ""


        ' Partner code and account come from the first row only, on the assumption that all rows
        ' belong to one document.
        For i As Integer = 0 To rm_dataset.Rows.Count - 1
            If i = 0 Then
                PARTNER_SIFRA = rm_dataset.Rows(0)("PARTNER_SIFRA")
                PARTNER_KONTO = rm_dataset.Rows(0)("KONTO")
            End If
            softopis = String.Empty

            ' The extra description always starts with the article category followed by a space,
            ' so it is never empty and the check before writing DODATNIOPIS always passes.
            softopis = rm_dataset.Rows(i)("ARTIKAL_KAT") & " "

            ' Example: DOK "OT-12" and DATDOK "01.02." become "OT-12 (01.02.)".
            rm_dataset.Rows(i)("DOK") = rm_dataset.Rows(i)("DOK") & " (" & rm_dataset.Rows(i)("DATDOK") & ")"
            ' ParRok "1" or "43" appends the expiry date; "43" also clears packaging below,
            ' because both checks accept it.
            If ParRok = "1" Or ParRok = "43" Then softopis = softopis & ", " & LR(1663) & ":" & rm_dataset.Rows(i)("ROKTRAJANJA")

            If ParMasaZapremina = "1" Then
                ' Mass is appended and summed when either the net or the gross mass is non-zero,
                ' so a row with only gross mass still adds its zero net mass.
                If rm_dataset.Rows(i)("MASA") <> 0 Or rm_dataset.Rows(i)("MASABRUTO") <> 0 Then
                    softopis = softopis & ", " & LR(342) & ":" & FormatNumber(rm_dataset.Rows(i)("MASA"), 2, , , ) & "/" & FormatNumber(rm_dataset.Rows(i)("MASABRUTO"), 2, , , )
                    masaRBCount = masaRBCount + FMDec(rm_dataset.Rows(i)("MASA"), 5)
                    masaBrutoRBCount = masaBrutoRBCount + FMDec(rm_dataset.Rows(i)("MASABRUTO"), 5)
                End If
                If rm_dataset.Rows(i)("ZAPREMINA") <> 0 Then
                    softopis = softopis & ", " & LR(1779) & ":" & FormatNumber(rm_dataset.Rows(i)("ZAPREMINA"), 2, , , )
                    zapreminaRBCount = zapreminaRBCount + FMDec(rm_dataset.Rows(i)("ZAPREMINA"), 3)
                End If
            End If
            If Not String.IsNullOrEmpty(softopis) Then
                rm_dataset.Rows(i)("DODATNIOPIS") = softopis
            End If

            ' ISPORUKA_NACIN_NAZIV
            ISPORUKA_VRSTA = Isporuke_GetNacinaIsporuke_Naziv(rm_dataset.Rows(i)("RMZ_ISPORUKA_NACIN"))
            ' A non-zero free-delivery flag appends the localized "free" text in parentheses to
            ' the delivery method name.
            If rm_dataset.Rows(i)("RMZ_ISPORUKA_BESPLATNA") <> 0 Then ISPORUKA_VRSTA = ISPORUKA_VRSTA & " (" & LR(947) & ")"
            rm_dataset.Rows(i)("ISPORUKA") = ISPORUKA_VRSTA
            Dim BarKodovi As classArtikalBarkodovi
            ' When the barcode column is null or empty, the first barcode found for the article
            ' code (ST1) is filled in instead.
            If IsDBNull(rm_dataset.Rows(i)("ST2")) Then
                BarKodovi = New classArtikalBarkodovi(rm_dataset.Rows(i)("ST1"))
                rm_dataset.Rows(i)("ST2") = BarKodovi.DajPrviBarKod_LINQ()
                BarKodovi.Dispose()
            Else
                If rm_dataset.Rows(i)("ST2") = "" Then
                    BarKodovi = New classArtikalBarkodovi(rm_dataset.Rows(i)("ST1"))
                    rm_dataset.Rows(i)("ST2") = BarKodovi.DajPrviBarKod_LINQ()
                    BarKodovi.Dispose()
                End If
            End If
            ' ParRok "42" or "43" blanks the packaging column for every row.
            If ParRok = "42" Or ParRok = "43" Then rm_dataset.Rows(i)("BR2") = System.DBNull.Value
        Next

        ' The volume total shows when either the mass or the volume sum is not zero.
        If masaRBCount <> 0 Then
            Dim softOpisMasaZapremina As String = ""


            softOpisMasaZapremina = (LR(557) & " " & LR(783).ToLower & ":")
            softOpisMasaZapremina = softOpisMasaZapremina.PadRight(20)
            softOpisMasaZapremina = softOpisMasaZapremina & FormatNumber((masaRBCount), 5) & " / " & FormatNumber((masaBrutoRBCount), 5)
            fldSumaMase.Text = softOpisMasaZapremina
        Else
            fldSumaMase.Visible = False
        End If
        If masaRBCount <> 0 Or zapreminaRBCount <> 0 Then
            Dim softOpisMasaZapremina As String = ""
            softOpisMasaZapremina = (LR(557) & " " & LR(1779).ToLower & ":")
            softOpisMasaZapremina = softOpisMasaZapremina.PadRight(20)
            softOpisMasaZapremina = softOpisMasaZapremina & FormatNumber((zapreminaRBCount), 3)
            fldSumaZapremine.Text = softOpisMasaZapremina
        Else
            fldSumaZapremine.Visible = False
        End If

        ' Company header labels are filled from GetFirma first; ParMemo "1" may overwrite them
        ' further down.
        lblFirmaNaziv.Text = GetFirma().FirmaIme
        lblFirmaAdresa.Text = GetFirma().Adresa
        lblFirmaZipGrad.Text = GetFirma().ZIP & " " & GetFirma().GradIme
        lblFirmaTel.Text = "Tel:" & GetFirma().Tel
        lblFirmaEMail.Text = GetFirma().Email
        lblFirmaWWW.Text = GetFirma().WWWW
        lblFirmaJIB.Text = GetFirma().JIB
        lblFirmaPIB.Text = GetFirma().PIB
        lblFirmaSud.Text = GetFirma().SUD
        lblRacun1.Text = GetFirma().BankaPlate & " " & GetFirma().RacunPlate


        lblDOK.Text = DokNaslov
        lblRBR.Text = LR(481)
        lblST1.Text = LR(181)
        lblST2.Text = LR(339)
        lblST3.Text = LR(336)
        lblST4.Text = LR(1073)
        lblBR1.Text = LR(929)
        lblBR2.Text = LR(2037)
        lblPotpis1.Text = LR(2736)
        lblPotpis2.Text = LR(1227)
        lblPotpis3.Text = LR(367)
        lblPotpis4.Text = LR(2737)

        lblFA.Text = LR(686)
        lblFB.Text = LR(495)

        ' ParKupac "0" hides the buyer panel; otherwise it is filled from the first row's partner,
        ' and left empty if that row had no partner code.
        If ParKupac = "0" Then
            PNLB.Visible = False
            lblFB.Visible = False
        Else
            If Not String.IsNullOrEmpty(PARTNER_SIFRA) Then
                Dim ZIPGRAD As String = ""
                Dim p As classPartneri = New classPartneri(PARTNER_SIFRA)
                fldFB1.Text = p.Naziv
                fldFB2.Text = p.Ulica
                ' ZIP and city are joined with " - " when both exist, e.g. "78000 - City"; if only
                ' one exists it appears alone.
                If Not String.IsNullOrEmpty(p.Zip) Then
                    ZIPGRAD = p.Zip
                    If Not String.IsNullOrEmpty(p.GradIme) Then
                        ZIPGRAD = ZIPGRAD & " - " & p.GradIme
                    End If
                Else
                    If Not String.IsNullOrEmpty(p.GradIme) Then
                        ZIPGRAD = p.GradIme
                    End If
                End If
                fldFB3.Text = ZIPGRAD
                ZIPGRAD = ""
                ' JIB and PIB, and below them phone and fax, follow the same rule: both are joined
                ' by ", " with their prefixes, or the one present is shown alone.
                If Not String.IsNullOrEmpty(p.JIB) Then
                    ZIPGRAD = "JIB: " & p.JIB
                    If Not String.IsNullOrEmpty(p.PIB_LK) Then
                        ZIPGRAD = ZIPGRAD & ", PIB: " & p.PIB_LK
                    End If
                Else
                    If Not String.IsNullOrEmpty(p.PIB_LK) Then
                        ZIPGRAD = "PIB: " & p.PIB_LK
                    End If
                End If
                fldFB4.Text = ZIPGRAD
                ZIPGRAD = ""
                If Not String.IsNullOrEmpty(p.Tel) Then
                    ZIPGRAD = "Tel: " & p.Tel
                    If Not String.IsNullOrEmpty(p.Fax) Then
                        ZIPGRAD = ZIPGRAD & ", Fax: " & p.Fax
                    End If
                Else
                    If Not String.IsNullOrEmpty(p.Fax) Then
                        ZIPGRAD = "Fax: " & p.Fax
                    End If
                End If
                fldFB5.Text = ZIPGRAD

                p.Dispose()
            End If
        End If
        ' The place of issue is the city of the warehouse header when that header is in use for
        ' the account, otherwise the company's city.
        lblMjestoIzdavanja.Text = LR(2160) & ": " & GetMjestoIzdavanja(PARTNER_KONTO)

        FixedResursi()

        ' Only the first row's note is checked, and HTML tags are removed when it contains a
        ' closing tag ("</").
        If rm_dataset.Rows.Count > 0 AndAlso NullToPrazno(rm_dataset.Rows(0)("NAPOMENA")).Contains("</") Then
            rm_dataset.Rows(0)("NAPOMENA") = OcistiHTMLTagove(rm_dataset.Rows(0)("NAPOMENA"))
        End If

        ' The table is registered under the name "Garancija", which is the name the report's data
        ' members use for this dataset.
        rm_dataset.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        rm_dataset.TableName = "Garancija"
        RmIzvjestaji1.Tables.Add(rm_dataset)
        rm_dataset.Dispose()


        ' ParMemo picks the header style: "0" shows an image logo, "1" shows the predefined text
        ' header, "2" reserves blank space for pre-printed paper; any other value changes nothing.
        If ParMemo = "0" Then
            GHLogo.Visible = True
            GHPredefinisano.Visible = False

            Dim gms As New MemoryStream

            Dim kvm As classSklad = New classSklad(PARTNER_KONTO)

            Dim SlikaLokacija As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If Not SlikaLokacija.EndsWith(System.IO.Path.DirectorySeparatorChar) Then SlikaLokacija += System.IO.Path.DirectorySeparatorChar
            Try
                If kvm.SKH_InUse Then
                    ' The logo file sits in My Documents and is named from the first 10 characters
                    ' of the company GUID plus "_H_" and the account when a warehouse header is in
                    ' use, or plus "_H" alone otherwise.
                    If System.IO.File.Exists(SlikaLokacija & gFirmaGUID.Substring(0, 10) & "_H_" & PARTNER_KONTO & GetFirma.ImageExtenzija) Then
                        gms = New MemoryStream(System.IO.File.ReadAllBytes(SlikaLokacija & gFirmaGUID.Substring(0, 10) & "_H_" & PARTNER_KONTO & GetFirma.ImageExtenzija)) : gms.Position = 0
                    End If
                Else
                    If System.IO.File.Exists(SlikaLokacija & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then
                        gms = New MemoryStream(System.IO.File.ReadAllBytes(SlikaLokacija & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija)) : gms.Position = 0
                    End If
                End If
                ' An empty stream means no file was found, and the default image is kept; errors
                ' while loading are ignored and the warehouse object is disposed in Finally.
                If gms.Length > 0 Then
                    PBTop.Image = Image.FromStream(gms)
                End If
            Catch ex As Exception
            Finally
                kvm.Dispose()
            End Try


        Else
            If ParMemo = "1" Then
                GHLogo.Visible = False
                GHPredefinisano.Visible = True

                Dim kvm As classSklad = New classSklad(PARTNER_KONTO)
                ' With a warehouse header in use, its details replace the company labels;
                ' lblFirmaPIB keeps the company value.
                If kvm.SKH_InUse Then
                    lblFirmaNaziv.Text = kvm.SKH_Naziv
                    lblFirmaAdresa.Text = kvm.SKH_Adresa
                    lblFirmaZipGrad.Text = kvm.SKH_ZIP & " " & kvm.SKH_GradIme
                    lblFirmaTel.Text = "Tel:" & kvm.SKH_Telefon
                    lblFirmaEMail.Text = kvm.SKH_Email
                    lblFirmaWWW.Text = kvm.SKH_WWW
                    lblFirmaJIB.Text = kvm.SKH_JIB
                    lblFirmaSud.Text = kvm.SKH_SUD
                    lblRacun1.Text = kvm.SKH_Banka & " " & kvm.SKH_Racun
                End If
                kvm.Dispose()
            Else
                If ParMemo = "2" Then
                    Dim myTopFootPMM As Decimal = 0
                    GHLogo.Visible = True
                    GHPredefinisano.Visible = False
                    PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
                    PBTop.HeightF = 1

                    Dim kvm As classSklad = New classSklad(PARTNER_KONTO)
                    If kvm.SKH_InUse Then
                        ' The header band height is the stored header height times KOEFREPORTS
                        ' minus 40, clamped at 0; e.g. a scaled value of 100 gives 60, and 25
                        ' gives 0.
                        myTopFootPMM = kvm.SKH_VisinaHeadera * KOEFREPORTS - 40
                        If myTopFootPMM < 0 Then myTopFootPMM = 0
                        GHLogo.HeightF = myTopFootPMM
                        myTopFootPMM = kvm.SKH_VisinaFootera * KOEFREPORTS - 40
                        If myTopFootPMM < 0 Then myTopFootPMM = 0

                    Else
                        ' With no warehouse header, the company's own header height is used with
                        ' the same scaling and clamp.
                        myTopFootPMM = GetFirma.VisinaHeader * KOEFREPORTS - 40
                        If myTopFootPMM < 0 Then myTopFootPMM = 0
                        GHLogo.HeightF = myTopFootPMM
                        myTopFootPMM = GetFirma.VisinaFooter * KOEFREPORTS - 40
                        If myTopFootPMM < 0 Then myTopFootPMM = 0
                    End If
                    kvm.Dispose()


                    End If
                End If
            End If

    End Sub

    ''' <summary>
    ''' Returns the warehouse header city for the account when that header is in use, otherwise the
    ''' company city.
    ''' </summary>
    Private Function GetMjestoIzdavanja(ByVal Konto As Short) As String
        Dim ss As String = String.Empty

        Dim kvm As classSklad = New classSklad(Konto)
        If kvm.SKH_InUse Then
            ss = kvm.SKH_GradIme
        Else
            ss = GetFirma().GradIme
        End If
        kvm.Dispose()
        Return ss
    End Function


    ''' <summary>
    ''' Returns the entry at position NI in the delivery method list, or "" when NI is negative or
    ''' past the end.
    ''' </summary>
    Friend Function Isporuke_GetNacinaIsporuke_Naziv(ByVal NI As Short) As String
        Dim i As Short = 0
        Dim s As String = ""

        For Each sIzbor As String In Get_nizIsporukeNacin()
            If i = NI Then
                s = sIzbor
                Exit For
            End If
            i = i + 1
        Next
        Return s
    End Function

    ''' <summary>
    ''' Returns the status text at index SI (0 to 4), e.g. 3 gives "3." plus its localized text; any
    ''' other value gives "".
    ''' </summary>
    Friend Function Isporuke_GetStatusIsporuke_Naziv(ByVal SI As Short) As String
        Dim i As Short = 0
        Dim s As String = ""

        For Each sIzbor As String In nizIsporukeStatus
            If i = SI Then
                s = sIzbor
                Exit For
            End If
            i = i + 1
        Next
        Return s
    End Function

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma().DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub


End Class
