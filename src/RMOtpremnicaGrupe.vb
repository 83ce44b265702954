Public Class RMOtpremnicaGrupe
#Region "Global Variables"
    ''' <summary>
    ''' Number of decimals shown for quantities: the global GK, capped at 3 in the constructor.
    ''' </summary>
    Private myGK As Short
    ''' <summary>
    ''' Uses the city of the warehouse for this account when that warehouse is in use, and otherwise
    ''' the firm's city. A Konto of -1 (no rows loaded) is still passed to classSklad.
    ''' </summary>
    Private Function GetMjestoIzdavanja(ByVal Konto As Short) As String
        GetMjestoIzdavanja = String.Empty
        Dim mySKL As New classSklad(Konto)
        If mySKL.SKH_InUse Then
            GetMjestoIzdavanja = mySKL.SKH_GradIme
        Else
            GetMjestoIzdavanja = GetFirma.GradIme
        End If
        mySKL.Dispose()
    End Function
    ''' <summary>
    ''' Walks the delivery-method array, counting positions, and returns the item at index NI. A
    ''' negative or too-large NI matches nothing and gives an empty string; for example, NI = 2
    ''' returns the third entry.
    ''' </summary>
    Friend Function Isporuke_GetNacinaIsporuke_Naziv(ByVal NI As Short) As String
        Dim i As Short = 0, NNaziv As String = "", niz() As String
        niz = Get_nizIsporukeNacin()
        For Each ITEM As String In niz
            If i = NI Then
                NNaziv = ITEM
                Exit For
            End If
            i += 1
        Next
        Return NNaziv
    End Function
    ''' <summary>
    ''' Same positional lookup as the delivery-method one, but over nizIsporukeStatus, whose entries
    ''' already carry their "0." to "4." index prefix.
    ''' </summary>
    Friend Function Isporuke_GetStatusIsporuke_Naziv(ByVal SI As Short) As String
        Dim i As Short = 0, SNaziv As String = "", niz() As String = nizIsporukeStatus
        For Each ITEM As String In niz
            If i = SI Then
                SNaziv = ITEM
                Exit For
            End If
            i += 1
        Next
        Return SNaziv
    End Function
#End Region

    Public Sub New(ByVal DokNaslov As String, ByVal FazID As Integer, Optional ByVal ParDodatniOpis As String = "0", Optional ByVal ParMasaZapremina As String = "0", Optional ByVal ParRok As String = "0", Optional ByVal ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC", Optional ByVal ParMemo As String = "0", Optional ByVal ParKupac As String = "0", Optional ByVal Custa As Boolean = False)
        InitializeComponent()

        ' Example: GK = 5 stores 3, so quantities later print with the format "{0:n3}".
        If GK > 3 Then
            myGK = 3
        Else
            myGK = GK
        End If

        Dim gg As String = ""
        Dim dt As New DataTable
        Dim proxy As New CloudRM.CloudRMClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim ParameterString As String
        Dim ParameterPrefix As String = String.Empty
        ' The sort clause is sent encrypted, and the prefix variable is placed in front of the
        ' result after the call.
        ParameterString = EncryptString(ParSortBy, ParameterPrefix)
        ParameterString = ParameterPrefix & ParameterString
        Try
            ' Only the first returned table is used, as a copy. On any failure the proxy is
            ' aborted, a message is shown and the constructor returns early, leaving the report
            ' with no data bound.
            dt = proxy.PrintFaktura(gFirmaGUID, FazID, ParameterString).Tables(0).Copy
            proxy.Close()
        Catch webEx As System.Net.WebException
            proxy.Abort()
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            proxy.Abort()
            GlobalServiceMessage("RMOtpremnica", ex.ToString)
            Exit Sub
        End Try
        ' Extra string columns FB1 to FB7 are added to the table next to the server columns.
        dt.Columns.Add("FB1", GetType(String))
        dt.Columns.Add("FB2", GetType(String))
        dt.Columns.Add("FB3", GetType(String))
        dt.Columns.Add("FB4", GetType(String))
        dt.Columns.Add("FB5", GetType(String))
        dt.Columns.Add("FB6", GetType(String))
        dt.Columns.Add("FB7", GetType(String))

        'PRIKAZ DETAIL REPORTA 
        If ParDodatniOpis = "1" Then
            DetailReport.Visible = True
        Else
            DetailReport.Visible = False
        End If

        ' The renames must happen before the row loop, which reads and writes ST1, ST2, BR1 and
        ' BR2 by their new names.
        dt.Columns("ARTIKAL_SIFRA").ColumnName = "ST1"
        dt.Columns("ARTIKAL_BARKOD").ColumnName = "ST2"
        dt.Columns("ARTIKAL_NAZIV").ColumnName = "ST3"
        dt.Columns("ARTIKAL_JM").ColumnName = "ST4"
        fldST4.StylePriority.UseTextAlignment = False
        fldST4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        dt.Columns("LOKACIJA").ColumnName = "ST5"
        dt.Columns("KOL").ColumnName = "BR1"
        fldBR1.DataBindings.Item(0).FormatString = "{0:n" & myGK & "}"
        dt.Columns("PAKOVANJE").ColumnName = "BR2"
        dt.Columns("PRIMALAC_OPIS").ColumnName = "FA1"
        Dim dodatniOpis As String = String.Empty
        Dim sumaMase As Decimal = 0.0 'klk tezini ima svaki dokument
        Dim sumaMaseBrutto As Decimal = 0.0 'klk tezini ima svaki dokument
        Dim sumaZapremine As Decimal = 0.0 'klk zapremine ima svaki dokument
        Dim KontoSklad As Short = -1
        Dim SifKupac As String = "", NacinSlanjaRM As String = ""
        ' Partner code and account come from the first row only and apply to the whole report.
        ' With no rows they stay empty and -1.
        For i = 0 To dt.Rows.Count - 1
            If i = 0 Then
                SifKupac = dt.Rows(0).Item("PARTNER_SIFRA")
                KontoSklad = dt.Rows(0).Item("KONTO")
            End If
            'Artikal_opis +Dodatni_opis'
            If NullToPrazno(dt.Rows(i).Item("DODATNIOPIS")) = "" Then
                dodatniOpis = String.Empty
            Else
                dodatniOpis = dt.Rows(i).Item("DODATNIOPIS") & " "
            End If
            dodatniOpis = dodatniOpis & dt.Rows(i).Item("ARTIKAL_KAT") & " "
            ' The ship date is appended to the document number in short-date form. When the value
            ' is not a date, empty parentheses are appended instead.
            If IsDate(NullToPrazno(dt.Rows(i).Item("DATUM_OTPREME"))) Then
                dt.Rows(i).Item("DOK") = dt.Rows(i).Item("DOK") & " (" & FormatDateTime(dt.Rows(i).Item("DATUM_OTPREME"), DateFormat.ShortDate) & ")"
            Else
                dt.Rows(i).Item("DOK") = dt.Rows(i).Item("DOK") & " ()"
            End If
            ' ParRok codes: "1" and "43" add shelf life, while "42" and "43" blank the package
            ' column, so "43" does both.
            If ParRok = "1" Or ParRok = "43" Then
                dodatniOpis = dodatniOpis & ", " & LR(1663) & ":" & dt.Rows(i).Item("ROKTRAJANJA")
            End If
            'MASA I ZAPREMINA
            If ParMasaZapremina = "1" Then
                ' Mass is listed when either net or gross is nonzero. Both go into the totals,
                ' passed through FMDec with 5, matching the five decimals used in the total line.
                If CBool(dt.Rows(i).Item("MASA") <> 0 Or dt.Rows(i).Item("MASABRUTO") <> 0) Then
                    dodatniOpis = dodatniOpis & ", " & LR(342) & ":" & FormatNumber(dt.Rows(i).Item("MASA"), 2) & "/" & FormatNumber(dt.Rows(i).Item("MASABRUTO"), 2)
                    sumaMase += FMDec(CDec(dt.Rows(i).Item("MASA")), 5)
                    sumaMaseBrutto += FMDec(CDec(dt.Rows(i).Item("MASABRUTO")), 5)
                End If
                If dt.Rows(i).Item("ZAPREMINA") <> 0 Then
                    dodatniOpis = dodatniOpis & ", " & LR(1779) & ":" & FormatNumber(dt.Rows(i).Item("ZAPREMINA"), 2)
                    sumaZapremine += FMDec(CDec(dt.Rows(i).Item("ZAPREMINA")), 3)
                End If
            End If
            'KORISTI DRZAVU PORIJEKLA
            Dim dr As DataRow = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(dt.Rows(i).Item("ART_ZEMLJAPORIJEKLA"))
            If dr IsNot Nothing Then
                If NullToPrazno(dr("DR_IME")) <> "" Then dodatniOpis = dodatniOpis & ", " & dr("DR_IME")
            End If
            If Not String.IsNullOrEmpty(dodatniOpis) Then dt.Rows(i).Item("DODATNIOPIS") = dodatniOpis
            ' The delivery method is mapped by its numeric code through the positional lookup, and
            ' the free-delivery flag appends a label in parentheses.
            NacinSlanjaRM = Isporuke_GetNacinaIsporuke_Naziv(CShort(dt.Rows(i).Item("RMZ_ISPORUKA_NACIN")))
            If dt.Rows(i).Item("RMZ_ISPORUKA_BESPLATNA") <> 0 Then
                NacinSlanjaRM = NacinSlanjaRM & " (" & LR(947) & ")"
            End If
            dt.Rows(i).Item("ISPORUKA") = NacinSlanjaRM
            ' The DBNull check comes first so the string comparison runs only on real values.
            ' Either a null or an empty barcode is replaced by the article's first barcode.
            If IsDBNull(dt.Rows(i).Item("ST2")) Then
                Dim ab As New classArtikalBarkodovi(dt.Rows(i).Item("ST1"))
                dt.Rows(i).Item("ST2") = ab.DajPrviBarKod_LINQ
                ab.Dispose()
            ElseIf dt.Rows(i).Item("ST2") = "" Then
                Dim ab As New classArtikalBarkodovi(dt.Rows(i).Item("ST1"))
                dt.Rows(i).Item("ST2") = ab.DajPrviBarKod_LINQ
                ab.Dispose()
            End If

            'AKO NE ZELI PRIKAZ KOLICINE U BR2
            If ParRok = "42" Or ParRok = "43" Then
                dt.Rows(i).Item("BR2") = DBNull.Value
            End If
        Next

        'UKUPNA TEZINA I ZAPREMINA
        If sumaMase <> 0 Then
            gg = ""
            gg = LR(557) & " " & LR(783).ToLower & ":"
            gg = gg.PadRight(20)
            gg = gg & FormatNumber(sumaMase, 5) & " / " & FormatNumber(sumaMaseBrutto, 5)
            fldSumaMase.Text = gg
        Else
            fldSumaMase.Visible = False
        End If
        If sumaMase <> 0 Or sumaZapremine <> 0 Then
            gg = LR(557) & " " & LR(1779).ToLower & ":"
            gg = gg.PadRight(20)
            gg = gg & FormatNumber(sumaZapremine, 3)
            fldSumaZapremine.Text = gg
        Else
            fldSumaZapremine.Visible = False
        End If

        lblDOK.Text = DokNaslov

        'PREVOD       
        lblRBR.Text = LR(481) 'RBR 
        lblST1.Text = LR(181) 'sifra 
        lblST2.Text = LR(339) 'barkod
        lblST3.Text = LR(336) 'naziv
        lblST4.Text = LR(1073) 'jm
        lblST5.Text = LR(2237) 'lokacija
        lblBR1.Text = LR(929) 'kolicina
        lblBR2.Text = LR(2037) 'pakovanje
        lblPotpis1.Text = LR(2736) 'predao
        lblPotpis2.Text = LR(1227) 'kontrola
        lblPotpis3.Text = LR(367) 'vozac
        lblPotpis4.Text = LR(2737) 'primio
        lblFA.Text = LR(686) 'klijent
        lblFB.Text = LR(495) 'firma


        ' With ParKupac "0" the customer block is hidden. Otherwise it is filled from the first
        ' row's partner, and it keeps its designed contents when no partner code was read.
        If ParKupac = "0" Then
            PNLB.Visible = False
            lblFB.Visible = False
        ElseIf Not String.IsNullOrEmpty(SifKupac) Then
            Dim GG1 As String = ""
            Dim pp As New classPartneri(SifKupac)
            fldFB1.Text = pp.Naziv
            fldFB2.Text = pp.Ulica
            ' Zip and city are joined with " - " when both exist, otherwise whichever one is
            ' present is used. The tax IDs and the phone/fax lines below follow the same pattern
            ' with ", ".
            If Not String.IsNullOrEmpty(pp.Zip) Then
                GG1 = pp.Zip
                If Not String.IsNullOrEmpty(pp.GradIme) Then
                    GG1 = GG1 & " - " & pp.GradIme
                End If
            ElseIf Not String.IsNullOrEmpty(pp.GradIme) Then
                GG1 = pp.GradIme
            End If
            fldFB3.Text = GG1
            GG1 = ""
            If Not String.IsNullOrEmpty(pp.JIB) Then
                GG1 = "JIB: " & pp.JIB
                If Not String.IsNullOrEmpty(pp.PIB_LK) Then GG1 = GG1 & ", PIB: " & pp.PIB_LK
            ElseIf Not String.IsNullOrEmpty(pp.PIB_LK) Then
                GG1 = "PIB: " & pp.PIB_LK
            End If
            fldFB4.Text = GG1
            GG1 = ""
            If Not String.IsNullOrEmpty(pp.Tel) Then
                GG1 = "Tel: " & pp.Tel
                If Not String.IsNullOrEmpty(pp.Fax) Then GG1 = GG1 & ", Fax: " & pp.Fax
            ElseIf Not String.IsNullOrEmpty(pp.Fax) Then
                GG1 = "Fax: " & pp.Fax
            End If
            fldFB5.Text = GG1
            GG1 = ""
            pp.Dispose()
        End If

        ' KontoSklad is the first row's account, so the place of issue follows that warehouse.
        lblMjestoIzdavanja.Text = LR(2160) & ": " & GetMjestoIzdavanja(KontoSklad)

        'RESURSI
        FixedResursi()

        'RESURSI
        If GetFirma.JIB = "4272091140009" Or GetFirma.JIB = "420041986000X" Then
            lblST2.Text = LR(340) 'kategorija
            lblST5.Visible = False
            fldST5.Visible = False
            lblST4.LocationF = New PointF(514.58, 253.12)
            fldST4.LocationF = New PointF(514.58, 0.0)
            lblST4.SizeF = New SizeF(81.25, 41.75)
            fldST4.SizeF = New SizeF(81.25, 16.0)
            lblST3.SizeF = New SizeF(275, 41.75)
            fldST3.SizeF = New SizeF(275, 16.0)
            For i = 0 To dt.Rows.Count - 1
                dt.Rows(i).Item("ST2") = dt.Rows(i).Item("ARTIKAL_KAT")
            Next
        End If

        'RESURSI - NC, POPUST 
        If Custa Then
            For i = 0 To dt.Rows.Count - 1
                dt.Rows(i).Item("ST5") = FormatNumber(dt.Rows(i).Item("NC"), gNC)
                dt.Rows(i).Item("BR2") = dt.Rows(i).Item("BR1") * dt.Rows(i).Item("NC")
            Next
            lblST5.Text = LR(1081)
            lblBR2.Text = LR(741)
            fldST5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        End If

        'VOZAC
        If dt.Rows.Count > 0 AndAlso NullToPrazno(dt.Rows(0).Item("VOZAC")) <> "" Then
            Dim p As New classPartneri(dt.Rows(0).Item("VOZAC"))
            gg = NullToPrazno(p.Naziv)
            p.Dispose()
            If gg <> "" Then
                lblVozac.Visible = True : lblVozac.Text = LR(367) & ": " & gg
            End If
        End If

        'NAPOMENE rmstavke: brisanjem tagova i ispravljene prijelomnice
        If dt.Rows.Count > 0 Then
            ' Only the first row's note is cleaned, and only when it contains a closing-tag
            ' marker.
            If NullToPrazno(dt.Rows(0).Item("NAPOMENA")).Contains("</") Then dt.Rows(0).Item("NAPOMENA") = OcistiHTMLTagove(dt.Rows(0).Item("NAPOMENA"))
        End If
        ' Marks all edits as unchanged before the table is handed to the report dataset.
        dt.AcceptChanges()

        ' Whatever tables the dataset held are removed, and this table is added under the name
        ' "Garancija".
        RmIzvjestaji1.Tables.Clear()
        dt.TableName = "Garancija"
        RmIzvjestaji1.Tables.Add(dt)
        dt.Dispose()

        '**************** LOGO i PREDEFINISANO ********************
        If ParMemo = "0" Then
            GHLogo.Visible = True
            GHPredefinisano.Visible = False
            Dim logo As New System.IO.MemoryStream
            Dim mySKL As New classSklad(KontoSklad)
            Dim DocumentsPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            ' Ensures a trailing separator so the file name can be concatenated directly.
            If Not DocumentsPath.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                DocumentsPath = DocumentsPath & System.IO.Path.DirectorySeparatorChar
            End If

            Try
                If mySKL.SKH_InUse Then
                    ' The logo file name is the first 10 characters of gFirmaGUID, then "_H_" plus
                    ' the account for an in-use warehouse or "_H" for the firm, then the firm's
                    ' image extension.
                    If System.IO.File.Exists(DocumentsPath & gFirmaGUID.Substring(0, 10) & "_H_" & KontoSklad & GetFirma.ImageExtenzija) Then
                        logo = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DocumentsPath & gFirmaGUID.Substring(0, 10) & "_H_" & KontoSklad & GetFirma.ImageExtenzija))
                        logo.Position = 0
                    End If
                Else
                    If System.IO.File.Exists(DocumentsPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then
                        logo = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DocumentsPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija))
                        logo.Position = 0
                    End If
                End If
                ' The stream stays empty when no file was found, so the image is set only when
                ' bytes were read. Any error while reading or decoding is caught and the report
                ' continues without a logo.
                If logo.Length > 0 Then
                    PBTop.Image = Image.FromStream(logo)
                End If
            Catch ex As Exception
            Finally
                mySKL.Dispose()
            End Try
        ElseIf ParMemo = "1" Then
            GHLogo.Visible = False
            GHPredefinisano.Visible = True
            Dim mySKL As New classSklad(KontoSklad)
            ' Letterhead labels are filled only for an in-use warehouse; otherwise they keep their
            ' designed text.
            If mySKL.SKH_InUse Then
                lblFirmaNaziv.Text = mySKL.SKH_Naziv
                lblFirmaAdresa.Text = mySKL.SKH_Adresa
                lblFirmaZipGrad.Text = mySKL.SKH_ZIP & " " & mySKL.SKH_GradIme
                lblFirmaTel.Text = "Tel:" & mySKL.SKH_Telefon
                lblFirmaEMail.Text = mySKL.SKH_Email
                lblFirmaWWW.Text = mySKL.SKH_WWW
                lblFirmaJIB.Text = mySKL.SKH_JIB
                lblFirmaSud.Text = mySKL.SKH_SUD
                lblRacun1.Text = mySKL.SKH_Banka & " " & mySKL.SKH_Racun
            End If
            mySKL.Dispose()

        ElseIf ParMemo = "2" Then
            Dim visinaBAND As Decimal = 0.0
            GHLogo.Visible = True
            GHPredefinisano.Visible = False
            PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
            PBTop.HeightF = 1.0
            Dim mySKL As New classSklad(KontoSklad)
            If mySKL.SKH_InUse Then
                ' Header height is the stored height times KOEFREPORTS minus 40, clamped at zero.
                ' Example: a product of 30 gives -10, which becomes 0. The footer value is
                ' computed the same way.
                visinaBAND = (mySKL.SKH_VisinaHeadera * KOEFREPORTS) - 40
                If visinaBAND < 0 Then visinaBAND = 0.0
                GHLogo.HeightF = visinaBAND
                visinaBAND = (mySKL.SKH_VisinaFootera * KOEFREPORTS) - 40
                If visinaBAND < 0 Then visinaBAND = 0.0
            Else
                visinaBAND = (GetFirma.VisinaHeader * KOEFREPORTS) - 40
                If visinaBAND < 0 Then visinaBAND = 0.0
                GHLogo.HeightF = visinaBAND
                visinaBAND = (GetFirma.VisinaFooter * KOEFREPORTS) - 40
                If visinaBAND < 0 Then visinaBAND = 0.0
            End If
            mySKL.Dispose()
        End If
        '**************** LOGO i PREDEFINISANO ********************

    End Sub
    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            ' Only the surname's initial is taken; an empty surname gives none.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
    ''' <summary>
    ''' Status names, built once per instance when the object is created, each prefixed with its
    ''' index so that position and code match.
    ''' </summary>
    Private ReadOnly nizIsporukeStatus() As String = {"0." & LR(1152), "1." & LR(1153), "2." & LR(1154), "3." & LR(2343), "4." & LR(1155)}
End Class
