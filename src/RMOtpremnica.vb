' Builds a DevExpress delivery-note report for one document from rows fetched through the CloudRM
' web service. The constructor loads the table and renames the service columns to the report's
' generic field names (ST1–ST5, BR1, BR2, FA1). It then walks every row to compose description,
' delivery, order and contract text while totalling mass and volume, and fills labels, the partner
' block, the driver and one of several header layouts. Finally it binds the table into
' RmIzvjestaji1 as "Garancija". The renaming must happen before the row passes, because later code
' reads ST1, ST2, BR1 and BR2 by their new names.
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting

Public Class RMOtpremnica

    ''' <summary>
    ''' Holds five localized status labels, each prefixed with its index ("0." to "4.").
    ''' Isporuke_GetStatusIsporuke_Naziv picks one by position. LR runs when the field is
    ''' initialized, so the labels follow the language active when the report is constructed.
    ''' </summary>
    Private ReadOnly nizIsporukeStatus As String() = New String() {"0." & LR(1152), "1." & LR(1153), "2." & LR(1154), "3." & LR(2343), "4." & LR(1155)}

    ''' <summary>
    ''' Sets the decimal places used for quantities: the global gK capped at 3.
    ''' </summary>
    Private myGK As Short
    'Scan PrintFaktura proc for Source

    Public Sub New(ByVal DokNaslov As String, ByVal FazID As Integer,
                   Optional ByVal ParDodatniOpis As String = "0",
                   Optional ByVal ParMasaZapremina As String = "0",
                   Optional ByVal ParRok As String = "0",
                   Optional ByVal ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC",
                   Optional ByVal ParMemo As String = "0",
                   Optional ByVal ParKupac As String = "0",
                   Optional Custa As Boolean = False,
                   Optional isUpit As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' For example, gK 5 gives 3 and gK 2 stays 2.
        If gK > 3 Then myGK = 3 Else myGK = gK

        ' Add any initialization after the InitializeComponent() call.
        Dim VozacNaziv As String = ""
        Dim rtData As New DataTable
        Dim ScladSifra As String
        Dim cmd As SqlCommand

#Region "CloudClient_GetData"
        ' The client authenticates with the auto-login user's credentials, and its endpoint
        ' address is resolved at runtime.
        Dim WebClient = New LineWin.CloudRM.CloudRMClient
        WebClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WebClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        WebClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim fszEncPar As String = String.Empty
        Dim fszParSortBy As String
        ' fszEncPar is passed to EncryptString and then put in front of its result, so the sort
        ' clause reaches the service as that combined string.
        fszParSortBy = EncryptString(ParSortBy, fszEncPar)
        fszParSortBy = fszEncPar & fszParSortBy


        Try
            ' Only the first table of the returned DataSet is used, and Copy detaches it from that
            ' set.
            rtData = WebClient.PrintFaktura(gFirmaGUID, FazID, fszParSortBy).Tables(0).Copy()
            WebClient.Close()
        Catch ex As System.Net.WebException
            ' On any failure the client is aborted rather than closed, a message is shown, and the
            ' constructor returns early with no data bound to the report.
            WebClient.Abort()
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            WebClient.Abort()
            GlobalServiceMessage("RMOtpremnica", ex.ToString)
            Exit Sub
        End Try

#End Region

        rtData.Columns.Add("FB1", GetType(String))
        rtData.Columns.Add("FB2", GetType(String))
        rtData.Columns.Add("FB3", GetType(String))
        rtData.Columns.Add("FB4", GetType(String))
        rtData.Columns.Add("FB5", GetType(String))
        rtData.Columns.Add("FB6", GetType(String))
        rtData.Columns.Add("FB7", GetType(String))
        If ParDodatniOpis = "1" Then Me.DetailReport.Visible = True Else Me.DetailReport.Visible = False
        'Next Samo ime polja iz rezultata upita mora biti vezano
        rtData.Columns("ARTIKAL_SIFRA").ColumnName = "ST1"
        rtData.Columns("ARTIKAL_BARKOD").ColumnName = "ST2"
        rtData.Columns("ARTIKAL_NAZIV").ColumnName = "ST3"
        rtData.Columns("ARTIKAL_JM").ColumnName = "ST4"
        Me.fldST4.StylePriority.UseTextAlignment = False
        Me.fldST4.TextAlignment = TextAlignment.TopCenter
        rtData.Columns("LOKACIJA").ColumnName = "ST5"

        rtData.Columns("KOL").ColumnName = "BR1"
        ' With myGK 2 the format becomes "{0:n2}", so a quantity of 12.5 prints as 12.50. This
        ' needs fldBR1 to have at least one binding.
        fldBR1.DataBindings(0).FormatString = "{0:n" & myGK & "}"
        rtData.Columns("PAKOVANJE").ColumnName = "BR2"
        rtData.Columns("PRIMALAC_OPIS").ColumnName = "FA1"


        Dim strDodatniOpis As String = String.Empty
        Dim strMasaZapreminaDodatniOpis As String
        Dim decSumaMasa As Decimal = 0
        Dim decSumaMasaBrutto As Decimal = 0
        Dim decSumaZapremine As Decimal = 0
        Dim shtKonto As Short = -1
        Dim strPartner_sifra As String = "" 'TRB 07

        Dim strIspStatus As String = ""

        For i As Integer = 0 To rtData.Rows.Count - 1

            ' Partner code and konto come from the first row only, so the whole report uses one
            ' partner and one warehouse. With no rows, shtKonto stays -1 for GetMjestoIzdavanja
            ' and classSklad.
            If i = 0 Then
                strPartner_sifra = CStr(rtData.Rows(0).Item("PARTNER_SIFRA"))
                shtKonto = CShort(rtData.Rows(0).Item("KONTO"))
            End If

            'DODATNI OPIS material data
            If NullToPrazno(rtData.Rows(i).Item("DODATNIOPIS")) = "" Then
                strDodatniOpis = String.Empty
            Else
                ' The description starts from the row's existing DODATNIOPIS plus a space, then
                ' the article category and another space are appended.
                strDodatniOpis = rtData.Rows(i).Item("DODATNIOPIS") & " "
            End If
            strDodatniOpis = strDodatniOpis & rtData.Rows(i).Item("ARTIKAL_KAT") & " "
            ' When the ship date parses, DOK becomes "DOK (short date)"; otherwise empty
            ' parentheses are appended, so "15" becomes "15 ()".
            If IsDate(NullToPrazno(rtData.Rows(i).Item("DATUM_OTPREME"))) Then
                rtData.Rows(i).Item("DOK") = rtData.Rows(i).Item("DOK") & " (" &
                                             FormatDateTime(CDate(rtData.Rows(i).Item("DATUM_OTPREME")), DateFormat.ShortDate) & ")"
            Else
                rtData.Rows(i).Item("DOK") = rtData.Rows(i).Item("DOK") & " ()"
            End If


            ' ParRok "1" and "43" add the expiry date. Because "42" and "43" also blank BR2
            ' further down, "43" does both.
            If ParRok = "1" Or ParRok = "43" Then
                strDodatniOpis = strDodatniOpis & ", " & LR(1663) & ":"
                strDodatniOpis = strDodatniOpis & rtData.Rows(i).Item("ROKTRAJANJA")
            End If

            'DODATNI OPIS masa zapremina
            If ParMasaZapremina = "1" Then
                ' Mass is added only when net or gross is non-zero. Each value is rounded with
                ' FMDec before summing, to 5 places for mass and 3 for volume. For example, MASA
                ' 1.5 and MASABRUTO 1.6 append ", label:1.50/1.60".
                If rtData.Rows(i).Item("MASA") <> 0 Or rtData.Rows(i).Item("MASABRUTO") <> 0 Then
                    strDodatniOpis = strDodatniOpis & ", " & LR(342) & ":" & FormatNumber(rtData.Rows(i).Item("MASA"), 2) & "/" & FormatNumber(rtData.Rows(i).Item("MASABRUTO"), 2)
                    decSumaMasa += FMDec(CDec(rtData.Rows(i).Item("MASA")), 5)
                    decSumaMasaBrutto += FMDec(CDec(rtData.Rows(i).Item("MASABRUTO")), 5)
                End If
                If rtData.Rows(i).Item("ZAPREMINA") <> 0 Then
                    strDodatniOpis = strDodatniOpis & ", " & LR(1779) & ":" & FormatNumber(rtData.Rows(i).Item("ZAPREMINA"), 2)
                    decSumaZapremine += FMDec(CDec(rtData.Rows(i).Item("ZAPREMINA")), 3)
                End If
            End If

            ' The country is found by primary key in the cached table. If nothing is found, or the
            ' name is empty, the description is left unchanged.
            Dim drDrzave As DataRow = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(rtData.Rows(i).Item("ART_ZEMLJAPORIJEKLA"))
            If Not drDrzave Is Nothing Then
                If NullToPrazno(drDrzave("DR_IME")) <> "" Then strDodatniOpis = strDodatniOpis & ", " & drDrzave("DR_IME")
            End If

            If Not String.IsNullOrEmpty(strDodatniOpis) Then rtData.Rows(i).Item("DODATNIOPIS") = strDodatniOpis

            ' The delivery-method index is turned into its localized name. A non-zero
            ' free-delivery flag then appends a label in parentheses.
            strIspStatus = Isporuke_GetNacinaIsporuke_Naziv(rtData.Rows(i).Item("RMZ_ISPORUKA_NACIN"))

            If rtData.Rows(i).Item("RMZ_ISPORUKA_BESPLATNA") <> 0 Then strIspStatus = strIspStatus & " (" & LR(947) & ")"
            rtData.Rows(i).Item("ISPORUKA") = strIspStatus

            ' When the row has no barcode, all barcodes of the article code in ST1 are fetched as
            ' one string. If the lookup fails, ST2 stays empty.
            If NullToPrazno(rtData.Rows(i).Item("ST2")) = "" Then 'ako nema nita u BC
                Try

                    rtData.Rows(i).Item("ST2") = classArtikalBarkodovi.DajSveBarkodove_Linq_String(rtData.Rows(i).Item("ST1"))

                Catch ex As Exception
                End Try
            End If

            ' Blanking BR2 here also makes the packaging pass at the end skip these rows, since it
            ' only acts on non-null BR2.
            If ParRok = "42" Or ParRok = "43" Then rtData.Rows(i).Item("BR2") = DBNull.Value

            ' The order number gets a label prefix and, when a date exists, a lowercase label plus
            ' the short date. The first row's result is what lblNarudzba shows later; contract
            ' text below follows the same pattern for lblUgovor.
            If NullToPrazno(rtData.Rows(i).Item("NARUDZBA_BROJ")) <> "" Then
                rtData.Rows(i).Item("NARUDZBA_BROJ") = LR(1172) & ": " & rtData.Rows(i).Item("NARUDZBA_BROJ")

                If NullToPrazno(rtData.Rows(i).Item("NARUDZBA_DATUM")) <> "" Then
                    rtData.Rows(i).Item("NARUDZBA_BROJ") = rtData.Rows(i).Item("NARUDZBA_BROJ") & " " &
                                                            LR(701).ToString.ToLower & " " & FormatDateTime(CDate(rtData.Rows(i).Item("NARUDZBA_DATUM")), DateFormat.ShortDate)
                End If

            End If

            If NullToPrazno(rtData.Rows(i).Item("UGOVOR")) <> "" Then
                rtData.Rows(i).Item("UGOVOR") = LR(2401) & ": " & rtData.Rows(i).Item("UGOVOR")
                If NullToPrazno(rtData.Rows(i).Item("UG_DATUMUGOVORA")) <> "" Then
                    rtData.Rows(i).Item("UGOVOR") = rtData.Rows(i).Item("UGOVOR") & " " &
                                                            LR(701).ToString.ToLower & " " & FormatDateTime(CDate(rtData.Rows(i).Item("UG_DATUMUGOVORA")), DateFormat.ShortDate)
                End If
            End If


        Next


        ' The volume line shows when either the mass or the volume total is not zero.
        If decSumaMasa <> 0 Then

            ' The label is padded to 20 characters, followed by net and gross totals to 5
            ' decimals. This line is hidden whenever the net total is zero, even if the gross
            ' total is not.
            Dim stdSumaMasa As String = ""
            stdSumaMasa = LR(557) & " " & LR(783).ToLower & ":" 'Ukupna masa
            stdSumaMasa = stdSumaMasa.PadRight(20, " ")
            stdSumaMasa = stdSumaMasa & FormatNumber(CObj(decSumaMasa), 5) & " / " & FormatNumber(CObj(decSumaMasaBrutto), 5)

            Me.fldSumaMase.Text = stdSumaMasa
        Else
            Me.fldSumaMase.Visible = False
        End If

        If decSumaMasa <> 0 Or decSumaZapremine <> 0 Then
            '+++++++++++++++++++++++++++++++++++++++++++++
            Dim stdSumaZapremine As String = ""
            stdSumaZapremine = LR(557) & " " & LR(1779).ToLower & ":" 'Ukupna zapremina
            stdSumaZapremine = stdSumaZapremine.PadRight(20, " ")
            stdSumaZapremine += FormatNumber(CObj(decSumaZapremine), 3)
            Me.fldSumaZapremine.Text = stdSumaZapremine
            '+++++++++++++++++++++++++++++++++++++++++++++

        Else

            Me.fldSumaZapremine.Visible = False
        End If


        Me.lblDOK.Text = DokNaslov
        Me.lblRBR.Text = LR(481)        'Rbr
        Me.lblST1.Text = LR(181)        'Šifra
        Me.lblST2.Text = LR(339)        'Barkod
        Me.lblST3.Text = LR(336)        'Naziv
        Me.lblST4.Text = LR(1073)       'jm
        Me.lblST5.Text = LR(2237)       'lokacija

        Me.lblBR1.Text = LR(929)        'količina
        Me.lblBR2.Text = LR(2038)       'pakovanje
        Me.lblPotpis1.Text = LR(2736)
        Me.lblPotpis2.Text = LR(1227)   '"Primao"
        Me.lblPotpis3.Text = LR(367)    '"Vozač"
        Me.lblPotpis4.Text = LR(2737)
        Me.lblFA.Text = LR(686)
        Me.lblFB.Text = LR(495)

        ' ParKupac "0" hides the partner block. Otherwise it is filled from the first row's
        ' partner code; if that code is empty, the block stays visible with its designer text.
        If ParKupac = "0" Then
            Me.PNLB.Visible = False
            Me.lblFB.Visible = False
        ElseIf Not String.IsNullOrEmpty(strPartner_sifra) Then
            Dim mjestoDrzava As String = ""
            Dim pPartener As New classPartneri(strPartner_sifra)

            Me.fldFB1.Text = pPartener.Naziv
            Me.fldFB2.Text = pPartener.Ulica

            '####################################
            If Not String.IsNullOrEmpty(pPartener.Zip) Then
                ' The address line becomes "Zip - City", or just whichever part exists, or empty.
                ' For example, Zip 71000 and city X give "71000 - X".
                mjestoDrzava = pPartener.Zip
                If Not String.IsNullOrEmpty(pPartener.GradIme) Then mjestoDrzava = mjestoDrzava + " - " & pPartener.GradIme
            ElseIf Not String.IsNullOrEmpty(pPartener.GradIme) Then
                mjestoDrzava = pPartener.GradIme
            End If

            Me.fldFB3.Text = mjestoDrzava

            '####################################
            'JIB
            '#####################################
            mjestoDrzava = ""
            ' Tax IDs follow the same pattern: "JIB: a, PIB: b", or just the one that exists. The
            ' phone and fax lines below work the same way.
            If Not String.IsNullOrEmpty(pPartener.JIB) Then
                mjestoDrzava = "JIB: " & pPartener.JIB
                If Not String.IsNullOrEmpty(pPartener.PIB_LK) Then
                    mjestoDrzava = mjestoDrzava + ", PIB: " & pPartener.PIB_LK
                End If
            ElseIf Not String.IsNullOrEmpty(pPartener.PIB_LK) Then
                mjestoDrzava = "PIB: " & pPartener.PIB_LK
            End If

            Me.fldFB4.Text = mjestoDrzava

            mjestoDrzava = ""
            If Not String.IsNullOrEmpty(pPartener.Tel) Then
                mjestoDrzava = "Tel: " & pPartener.Tel
                If Not String.IsNullOrEmpty(pPartener.Fax) Then
                    mjestoDrzava = mjestoDrzava + ", Fax: " & pPartener.Fax
                End If
            ElseIf Not String.IsNullOrEmpty(pPartener.Fax) Then
                mjestoDrzava = "Fax: " & pPartener.Fax
            End If

            Me.fldFB5.Text = mjestoDrzava

            pPartener.Dispose()
        End If


        ' The place of issue is the warehouse's city when that warehouse is in use, otherwise the
        ' firm's city.
        Me.lblMjestoIzdavanja.Text = LR(2160) & ": " & GetMjestoIzdavanja(shtKonto)
        FixedResursi()

        ' For a firm with this exact JIB, the location column is hidden and the unit column moves
        ' into its place. The name column is widened, and ST2 shows ARTIKAL_KAT, replacing any
        ' barcodes filled during the row pass.
        If GetFirma.JIB = "4200000000001" Then
            Me.lblST2.Text = LR(340)
            lblST5.Visible = False
            fldST5.Visible = False
            lblST4.LocationF = New System.Drawing.PointF(514.58!, 253.12!)
            fldST4.LocationF = New System.Drawing.PointF(514.58!, 0.0!)

            lblST4.SizeF = New System.Drawing.SizeF(81.25!, 41.75!)
            fldST4.SizeF = New System.Drawing.SizeF(81.25!, 16.0!)

            lblST3.SizeF = New System.Drawing.SizeF(275.0!, 41.75!)
            fldST3.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)

            For i As Integer = 0 To rtData.Rows.Count - 1
                rtData.Rows.Item(i).Item("ST2") = rtData.Rows(i).Item("ARTIKAL_KAT")
            Next i
        End If

        If Custa Then
            ' ST5 receives the cost price formatted to gNC decimals, and BR2 becomes quantity
            ' times price, so BR1 4 and NC 2.5 give 10. This runs after the ParRok blanking, so
            ' BR2 is refilled; because Custa is set, the packaging pass below leaves it alone.
            For i As Integer = 0 To rtData.Rows.Count - 1
                rtData.Rows(i).Item("ST5") = FormatNumber(rtData.Rows(i).Item("NC"), CInt(gNC))
                rtData.Rows(i).Item("BR2") = rtData.Rows(i).Item("BR1") * rtData.Rows(i).Item("NC")
            Next
            Me.lblST5.Text = LR(1081)
            Me.lblBR2.Text = LR(741)
            Me.fldST5.TextAlignment = TextAlignment.TopRight

        End If

        'VOZAC
        If rtData.Rows.Count > 0 AndAlso NullToPrazno(rtData.Rows(0).Item("VOZAC")) <> "" Then
            ' The driver code is looked up as a partner, and the label appears only when a name is
            ' resolved.
            Dim pPartener As New classPartneri(CStr(rtData.Rows(0).Item("VOZAC")))
            VozacNaziv = NullToPrazno(pPartener.Naziv)
            pPartener.Dispose()
            If VozacNaziv <> "" Then
                Me.lblVozac.Visible = True
                Me.lblVozac.Text = LR(367) & ": " & VozacNaziv
            End If
        End If

        'NARUDZBA_BROJ
        If rtData.Rows.Count > 0 AndAlso NullToPrazno(rtData.Rows(0).Item("NARUDZBA_BROJ")) <> "" Then
            Me.lblNarudzba.Text = rtData.Rows(0).Item("NARUDZBA_BROJ")
        Else
            Me.lblNarudzba.Text = ""
        End If

        'UGOVOR
        If rtData.Rows.Count > 0 AndAlso NullToPrazno(rtData.Rows(0).Item("UGOVOR")) <> "" Then
            Me.lblUgovor.Text = rtData.Rows(0).Item("UGOVOR")
        Else
            Me.lblUgovor.Text = ""
        End If

        If rtData.Rows.Count > 0 Then
            ' Only the first row's note is checked, and it is stripped of HTML tags when it
            ' contains a closing-tag marker "</".
            If NullToPrazno(rtData.Rows(0).Item("NAPOMENA")).Contains("</") Then
                rtData.Rows(0).Item("NAPOMENA") = OcistiHTMLTagove(rtData.Rows(0).Item("NAPOMENA"))
            End If
        End If

        For i As Integer = 0 To rtData.Rows.Count - 1
            ' Outside Custa, the name gets " pk:" plus the pack size to 2 decimals. When the pack
            ' size exceeds 1, BR2 becomes the package count BR1/BR2 rounded to 0, so BR1 24 and
            ' BR2 6 give "pk:6.00" and 4. A pack size of 1 or less is kept, and this guard also
            ' keeps the divisor above zero.
            If Not Custa AndAlso Not IsDBNull(rtData.Rows(i).Item("BR2")) Then
                rtData.Rows(i).Item("ST3") = rtData.Rows(i).Item("ST3") & " pk:" & FormatNumber(rtData.Rows(i).Item("BR2"), 2)

                If rtData.Rows(i).Item("BR2") > 1 Then rtData.Rows(i).Item("BR2") = Convert.ToInt32(FMDec(CDec(rtData.Rows(i).Item("BR1") / rtData.Rows(i).Item("BR2")), 0))
            End If
        Next

        ' Marks every edit as committed, so the rows carry no pending changes when the table is
        ' bound.
        rtData.AcceptChanges()

        ' Existing tables are cleared so the dataset holds only this table, added under the name
        ' Garancija.
        RmIzvjestaji1.Tables.Clear()

        rtData.TableName = "Garancija"
        RmIzvjestaji1.Tables.Add(rtData)
        rtData.Dispose()

        ' In layout "0" the logo image is read from the user's Documents folder. The file name is
        ' the first 10 characters of the firm GUID, then "_H_" plus konto when the warehouse
        ' header is in use (otherwise "_H"), then the firm's image extension. A missing file or a
        ' read error leaves the picture empty.
        If ParMemo = "0" Then
            Me.GHLogo.Visible = True
            Me.GHPredefinisano.Visible = False
            Dim PictureImageStream As New IO.MemoryStream

            Dim sklad As New classSklad(shtKonto)
            Dim backupRoot = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If Not backupRoot.EndsWith(IO.Path.DirectorySeparatorChar) Then backupRoot += IO.Path.DirectorySeparatorChar
            Try
                If sklad.SKH_InUse = True Then
                    'TRB 10

                    If IO.File.Exists(backupRoot & gFirmaGUID.Substring(0, 10) & "_H_" & shtKonto & GetFirma.ImageExtenzija) Then PictureImageStream = New IO.MemoryStream(IO.File.ReadAllBytes(backupRoot & gFirmaGUID.Substring(0, 10) & "_H_" & shtKonto & GetFirma.ImageExtenzija)) : PictureImageStream.Position = 0
                Else
                    If IO.File.Exists(backupRoot & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then PictureImageStream = New IO.MemoryStream(IO.File.ReadAllBytes(backupRoot & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija)) : PictureImageStream.Position = 0
                End If
                ' Checking the length keeps Image.FromStream from running on an empty stream when
                ' no file was found.
                If PictureImageStream.Length > 0 Then PBTop.Image = Image.FromStream(PictureImageStream)
            Catch ex As Exception
            Finally
                sklad.Dispose()
            End Try
        End If


        ' Layout "1" fills the predefined header from the warehouse record. When that warehouse is
        ' not in use, the labels keep their designer text.
        If ParMemo = "1" Then 'predefinisano
            Me.GHLogo.Visible = False
            Me.GHPredefinisano.Visible = True
            Dim sklad As New classSklad(shtKonto)
            If sklad.SKH_InUse Then
                Me.lblFirmaNaziv.Text = sklad.SKH_Naziv
                Me.lblFirmaAdresa.Text = sklad.SKH_Adresa
                Me.lblFirmaZipGrad.Text = sklad.SKH_ZIP & " " & sklad.SKH_GradIme
                Me.lblFirmaTel.Text = "Tel:" & sklad.SKH_Telefon
                Me.lblFirmaEMail.Text = sklad.SKH_Email
                Me.lblFirmaWWW.Text = sklad.SKH_WWW
                Me.lblFirmaJIB.Text = sklad.SKH_JIB
                Me.lblFirmaPIB.Text = NullToPrazno(sklad.SKH_PDV)
                Me.lblFirmaSud.Text = sklad.SKH_SUD
                Me.lblRacun1.Text = sklad.SKH_Banka & " " & sklad.SKH_Racun
            End If
            sklad.Dispose()
        ElseIf ParMemo = "2" Then
            ' Layout "2" collapses the picture to height 1 and sizes the header to the stored
            ' height times KOEFREPORTS minus 40, taken from the warehouse when in use, otherwise
            ' from the firm. A stored height h with h*KOEFREPORTS below 40 gives 0.
            Dim VisinaHeadera As Decimal = 0.0
            Me.GHLogo.Visible = True
            Me.GHPredefinisano.Visible = False
            Me.PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.PBTop.HeightF = 1
            Dim sklad As New classSklad(shtKonto)
            If sklad.SKH_InUse Then
                VisinaHeadera = (CDec(sklad.SKH_VisinaHeadera) * KOEFREPORTS) - 40
                If VisinaHeadera < 0 Then VisinaHeadera = 0
                Me.GHLogo.HeightF = Convert.ToSingle(VisinaHeadera)  ' Vertikalni raspored 

                VisinaHeadera = (CDec(sklad.SKH_VisinaFootera) * KOEFREPORTS) - 40
                If VisinaHeadera < 0 Then VisinaHeadera = 0

            Else
                VisinaHeadera = (CDec(GetFirma.VisinaHeader) * KOEFREPORTS) - 40
                If VisinaHeadera < 0 Then VisinaHeadera = 0
                Me.GHLogo.HeightF = Convert.ToSingle(VisinaHeadera)  ' Vertikalni raspored 

                VisinaHeadera = (CDec(GetFirma.VisinaFooter) * KOEFREPORTS) - 40
                If VisinaHeadera < 0 Then VisinaHeadera = 0
            End If
            sklad.Dispose()

        End If

        ' For an enquiry, this hides the place of issue, delivery, mark, signatures and the BR2
        ' column with its sum, and blanks the location header.
        If isUpit Then
            Me.lblMjestoIzdavanja.Visible = False
            Me.fldIsporuke.Visible = False
            Me.fldOznaka.Visible = False
            Me.GFPotpisi.Visible = False
            Me.lblBR2.Visible = False
            Me.fldBR2.Visible = False
            Me.sumBR2.Visible = False

            Me.lblBR1.Borders = BorderSide.All


            Me.lblST5.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Returns the warehouse's city when that warehouse is in use, otherwise the firm's city, and
    ''' disposes the classSklad before returning.
    ''' </summary>
    Private Function GetMjestoIzdavanja(ByVal Konto As Short) As String

        Dim strIzdavanje As String = String.Empty
        Dim sklad As New classSklad(Konto)
        If sklad.SKH_InUse Then
            strIzdavanje = sklad.SKH_GradIme
        Else
            strIzdavanje = GetFirma.GradIme
        End If

        sklad.Dispose()
        Return strIzdavanje

    End Function

    ''' <summary>
    ''' Counts through Get_nizIsporukeNacin and returns the entry at position NI. A negative or
    ''' out-of-range NI returns an empty string.
    ''' </summary>
    Friend Function Isporuke_GetNacinaIsporuke_Naziv(ByVal NI As Short) As String
        '-- TRB 05

        Dim br As Short = 0
        Dim s As String = ""
        Dim strIspStatus As String = ""
        For Each s In Get_nizIsporukeNacin()
            If br = NI Then
                strIspStatus = s
                Exit For
            End If
            br += 1
        Next

        Return strIspStatus

    End Function


    ''' <summary>
    ''' Works the same way over nizIsporukeStatus, so SI 2 returns the entry prefixed "2.".
    ''' </summary>
    Friend Function Isporuke_GetStatusIsporuke_Naziv(ByVal SI As Short) As String
        '-- TRB 05

        Dim br As Short = 0
        Dim s As String = ""
        Dim strIspStatus As String = ""
        For Each s In nizIsporukeStatus
            If br = SI Then
                strIspStatus = s
                Exit For
            End If
            br += 1
        Next

        Return strIspStatus

    End Function

    Private Sub FixedResursi()

        Me.txtCopyRight.Text = My.Application.Info.Copyright
        ' NAMING 
        If GetFirma.DatumNaDokumentima = True Then
            ' The timestamp uses the current culture.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub
End Class
