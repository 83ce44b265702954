' Turns label rows into ZPL text for Zebra/Seiko label printers and sends raw ZPL to a printer.
' ZebraZPL gets rows from the CloudRMServisi web service, either for one document or for a
' price-list table the caller passes in. It then fills in barcodes, adjusts prices, adds rows for
' codes the service did not return, and duplicates rows so each copy becomes one label. Next it
' puts each row's values into the tags of the txtZebraZPL template and shows the joined result in
' MyNotePad. PrintZPL_TCPIP and PrintZPL_Direct each take a finished ZPL string and send it over
' the network or through a printer chosen in a dialog. The two help handlers only display tag
' references.
Imports DevExpress.XtraEditors

Partial Public Class RMLabeleUpitnaForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "--- Zebra/Seiko ZPL"

    ''' <summary>
    ''' Shows the tag and layout reference in the notepad window, headed by the current character
    ''' count of txtZebraHTML; the text is only displayed and the field is not checked against the
    ''' stated maximum.
    ''' </summary>
    Private Sub cmdZebraHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdZebraHelp.Click
        MyNotePad("" &
              "Broj slova (max 2000):" & txtZebraHTML.Text.Length & vbCrLf & vbCrLf &
              "TAGOVI za polja:" & vbCrLf &
              "[SIFRA] šifra artikla" & vbCrLf &
              "[NAZIV] naziv artikla" & vbCrLf &
              "[JM] jedinica mjere" & vbCrLf &
              "[DOK] dokument ulaza" & vbCrLf &
              "[TK] trgovačka knjiga" & vbCrLf &
              "[VPC] cijena bez PDV" & vbCrLf &
              "[MPC] cijena sa PDV" & vbCrLf &
              "[BARKOD] barkod" & vbCrLf &
              "[KATBR] kataloški broj" & vbCrLf &
              "[MARKA] marka" & vbCrLf &
              "[BREND] brend" & vbCrLf &
              "[VAL] valuta" & vbCrLf &
              "[GRUPA] grupa artikla" & vbCrLf &
              "[KATEGORIJA] kategorija artikla" & vbCrLf &
              "[DRZAVA] država porjekla" & vbCrLf &
              "[GODINA] godina uvoza" & vbCrLf &
              "[PR_NAZIV] proizvođač naziv" & vbCrLf &
              "[PR_ADRESA] proizvođač adresa" & vbCrLf &
              "[PR_ZIP] proizvođač poš.broj" & vbCrLf &
              "[PR_GRAD] proizvođač grad" & vbCrLf &
              "[PR_TEL] proizvođač telefon" & vbCrLf &
              "[PR_FAX] proizvođač fax" & vbCrLf &
              "[UV_NAZIV] uvoznik naziv" & vbCrLf &
              "[UV_ADRESA] uvoznik adresa" & vbCrLf &
              "[UV_ZIP] uvoznik poš.broj" & vbCrLf &
              "[UV_GRAD] uvoznik grad" & vbCrLf &
              "[UV_TEL] uvoznik telefon" & vbCrLf &
              "[LOKACIJA] cjenovnik Opis/Lokacija" & vbCrLf &
              "[STARA_C] samo za nivelacije, stara cijena" & vbCrLf &
              "[POPUST_POS] samo za nivelacije, Popust Posto" & vbCrLf &
              vbCrLf &
              "TAGOVI za html:" & vbCrLf &
              "<br> novi red" & vbCrLf &
              "<b></b> bold" & vbCrLf &
              "<small></small> manja slova" & vbCrLf &
              "<i></i> italic" & vbCrLf &
              "<u></u> underline" & vbCrLf &
              vbCrLf &
              "Mogu se korisiti i <table><tr><td> </td></tr></table> tagovi." & vbCrLf &
              vbCrLf &
              "Primjer:" & vbCrLf & vbCrLf &
              "Šifra: [SIFRA]   Dok: [DOK] <br>" &
              "<b>[NAZIV]</b><br>" &
              "<small>Cijena bez PDV:</small><b> [VPC]</b> MPC:<i>[MPC]</i><br>" &
              "Kataloški broj: [KATBR]<br>" &
              "Barkod:<small><small> [BARKOD]</small></small><br>" & vbCrLf &
              vbCrLf &
              "Margine obično treba ostaviti 0. Font Size je od 1 do 7 po HTML pravilima." & vbCrLf &
              "Width/Height (Širina i Visina) naljepnice je u mikrometrima." & vbCrLf &
              "Arial Narrow najviše iskorištava prostor." & vbCrLf &
              vbCrLf &
              "Za slobodno namještanje lokacije i veličine bar koda (X,Y,W,H):" & vbCrLf &
              "EAN13   Barkod postavke: LokacijaX, LokacijaY, Širina(W), Visina(H) npr: 50,50,400,50" & vbCrLf &
              "Code128 Barkod postavke: LokacijaX, LokacijaY, Širina(W), Visina(H) npr: 50,1200,400,50" & vbCrLf &
              vbCrLf &
              "LokacijaX: Desno   LokacijaY: Dole" & vbCrLf &
              "tj slobodno namještanje bar koda ide (X,Y,W,H): Desno,Dole,Širina,Visina" & vbCrLf &
              "")
    End Sub

    ''' <summary>
    ''' Same reference for the A4 layout, counting A4_HTML instead; its tag list ends at [LOKACIJA]
    ''' and does not include the two tags used only for price changes.
    ''' </summary>
    Private Sub A4_Help_Click(sender As System.Object, e As System.EventArgs) Handles A4_Help.Click
        MyNotePad("" &
              "Broj slova (max 1000):" & A4_HTML.Text.Length & vbCrLf & vbCrLf &
              "TAGOVI za polja:" & vbCrLf &
              "[SIFRA] šifra artikla" & vbCrLf &
              "[NAZIV] naziv artikla" & vbCrLf &
              "[JM] jedinica mjere" & vbCrLf &
              "[DOK] dokument ulaza" & vbCrLf &
              "[TK] trgovačka knjiga" & vbCrLf &
              "[VPC] cijena bez PDV" & vbCrLf &
              "[MPC] cijena sa PDV" & vbCrLf &
              "[BARKOD] barkod" & vbCrLf &
              "[KATBR] kataloški broj" & vbCrLf &
              "[MARKA] marka" & vbCrLf &
              "[BREND] brend" & vbCrLf &
              "[VAL] valuta" & vbCrLf &
              "[GRUPA] grupa artikla" & vbCrLf &
              "[KATEGORIJA] kategorija artikla" & vbCrLf &
              "[DRZAVA] država porjekla" & vbCrLf &
              "[GODINA] godina uvoza" & vbCrLf &
              "[PR_NAZIV] proizvođač naziv" & vbCrLf &
              "[PR_ADRESA] proizvođač adresa" & vbCrLf &
              "[PR_ZIP] proizvođač poš.broj" & vbCrLf &
              "[PR_GRAD] proizvođač grad" & vbCrLf &
              "[PR_TEL] proizvođač telefon" & vbCrLf &
              "[PR_FAX] proizvođač fax" & vbCrLf &
              "[UV_NAZIV] uvoznik naziv" & vbCrLf &
              "[UV_ADRESA] uvoznik adresa" & vbCrLf &
              "[UV_ZIP] uvoznik poš.broj" & vbCrLf &
              "[UV_GRAD] uvoznik grad" & vbCrLf &
              "[UV_TEL] uvoznik telefon" & vbCrLf &
              "[LOKACIJA]  cjenovnik Opis/Lokacija" & vbCrLf &
              vbCrLf &
              "TAGOVI za html:" & vbCrLf &
              "<br> novi red" & vbCrLf &
              "<b></b> bold" & vbCrLf &
              "<small></small> manja slova" & vbCrLf &
              "<i></i> italic" & vbCrLf &
              "<u></u> underline" & vbCrLf &
              vbCrLf &
              "Mogu se korisiti i <table><tr><td> </td></tr></table> tagovi." & vbCrLf &
              vbCrLf &
              "Primjer:" & vbCrLf & vbCrLf &
              "Šifra: [SIFRA]   Dok: [DOK] <br>" &
              "<b>[NAZIV]</b><br>" &
              "<small>Cijena bez PDV:</small><b> [VPC]</b> MPC:<i>[MPC]</i><br>" &
              "Kataloški broj: [KATBR]<br>" &
              "Barkod:<small><small> [BARKOD]</small></small><br>" & vbCrLf &
              vbCrLf &
              "Margine obično treba ostaviti 0. Font Size je od 1 do 7 po HTML pravilima." & vbCrLf &
              "Width/Height (Širina i Visina) naljepnice je u mikrometrima." & vbCrLf &
              "Arial Narrow najviše iskorištava prostor." & vbCrLf &
              vbCrLf &
              "Za slobodno namještanje lokacije i veličine bar koda (X,Y,W,H):" & vbCrLf &
              "EAN13   Barkod postavke: LokacijaX, LokacijaY, Širina(W), Visina(H) npr: 50,50,400,50" & vbCrLf &
              "Code128 Barkod postavke: LokacijaX, LokacijaY, Širina(W), Visina(H) npr: 50,1200,400,50" & vbCrLf &
              vbCrLf &
              "LokacijaX: Desno   LokacijaY: Dole" & vbCrLf &
              "tj slobodno namještanje bar koda ide (X,Y,W,H): Desno,Dole,Širina,Visina" & vbCrLf &
              "")
    End Sub


    ''' <summary>
    ''' Builds one ZPL block per label. With DT Nothing, rows come from document RMZ_ID; otherwise
    ''' they come from DT, which needs SKC_SIFRA and KOL columns (and UNESENIBARKOD when
    ''' pozivIzPomDok is set). VS and KaoMPC choose which price fills [MPC], isPaketi and
    ''' isKolicinske choose how many copies each row gets, VD 72 switches the copy count to
    ''' RMS_ZAVISNI_NIV, and TipProizvoda replaces every row's category.
    ''' </summary>
    Private Sub ZebraZPL(RMZ_ID As Integer, DT As DataTable, VS As Short, Sort As String, Sklad As Integer, isPaketi As Boolean, isKolicinske As Boolean, VD As Short, KaoMPC As Boolean, TipProizvoda As String)

        ' Only a placeholder; each path that reaches the label steps replaces it with the service
        ' result.
        Dim DS As New DataSet("Izvjestaji1")

        Dim _Servis As New CloudRMServisi.CloudRMServisiClient

        Dim lsMessage As String = String.Empty
        ' Credentials and endpoint must be set before the first call on the client, so these three
        ' lines come before either service request.
        _Servis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _Servis.ClientCredentials.UserName.Password = gAutoLoginPassword
        _Servis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then
            Try
                Dim lsSort As String = ""
                Dim lsPass As String = ""
                ' The sort string is sent encrypted, with lsPass, as EncryptString leaves it,
                ' placed in front of the ciphertext in a single string.
                lsSort = EncryptString(Sort, lsPass)
                lsSort = lsPass & lsSort


                ' The service reports problems through lsMessage rather than by throwing; any text
                ' there stops the method after a warning.
                DS = _Servis.PrintLabele(gFirmaGUID, RMZ_ID, lsSort, lsMessage)
                _Servis.Close()

                If Not String.IsNullOrEmpty(lsMessage) Then
                    WarningMessage(lsMessage)
                    Return
                End If
            Catch ex As Exception
                ' Abort rather than Close, because Close on a faulted WCF channel throws again.
                _Servis.Abort()
                Call GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Return
            End Try
        Else
            Try
                ' The caller's table is copied because a DataTable can belong to only one DataSet;
                ' adding DT itself would fail if it is already in one, and it would tie the
                ' caller's table to this request.
                Dim DS2 As New DataSet("DS")
                Dim DT2 As New DataTable
                DT2 = DT.Copy
                DT2.TableName = "DT"
                DS2.Tables.Add(DT2)

                DS = _Servis.PrintLabele_Cjenovnik(gFirmaGUID, DS2, CShort(Sklad), VS, lsMessage)
                _Servis.Close()

                ' The copy was needed only for the request, so it is disposed once the call has
                ' returned.
                DS2.Dispose()

                If Not String.IsNullOrEmpty(lsMessage) Then
                    WarningMessage(lsMessage)
                    Return
                End If
            Catch ex As Exception
                _Servis.Abort()
                Call GlobalServiceMessage("ZebraZPL", ex.ToString)
                Return
            End Try
        End If

        ' With pozivIzPomDok set, barcodes come from the caller's rows, matched by code, with the
        ' first match winning; this branch reads DT, so it relies on DT being supplied. Rows with
        ' no match keep what the service returned.
        If pozivIzPomDok Then
            Dim n As Integer
            For n = 0 To DS.Tables(0).Rows.Count - 1
                Dim k As Integer
                For k = 0 To DT.Rows.Count - 1
                    If DS.Tables(0).Rows(n).Item("RMS_SIFRA") = DT.Rows(k).Item("SKC_SIFRA") Then
                        DS.Tables(0).Rows(n).Item("RMS_UNESENIBARKOD") = DT.Rows(k).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next k
            Next n
        Else

            ' Otherwise each row asks classArtikalBarkodovi for the article's first barcode. A
            ' failure on any row ends the whole method without producing labels.
            Dim n As Integer
            For n = 0 To DS.Tables(0).Rows.Count - 1
                Dim cb As New classArtikalBarkodovi(DS.Tables(0).Rows(n).Item("RMS_SIFRA"))
                Try
                    DS.Tables(0).Rows(n).Item("RMS_UNESENIBARKOD") = cb.DajPrviBarKod_LINQ
                Catch ex As Exception
                    cb.Dispose()
                    Call GlobalServiceMessage("ZebraZPL", ex.ToString)
                    Exit Sub
                End Try
                cb.Dispose()
            Next n

        End If
        DS.AcceptChanges()

        ' Unless VS is 2 or KaoMPC is set, the net price is copied over the gross one, so [MPC]
        ' prints the price without tax; for example VPC 10 and MPC 11.70 both become 10.
        If VS <> 2 AndAlso KaoMPC = False Then
            Dim n As Integer
            For n = 0 To DS.Tables(0).Rows.Count - 1
                DS.Tables(0).Rows(n).Item("RMS_MPC") = DS.Tables(0).Rows(n).Item("RMS_VPC")
            Next n
            DS.AcceptChanges()
        End If


        'dodavanje s nultom kolicinom
        If DT Is Nothing = False Then
            ' par is the two-part key (warehouse, code) for Rows.Find, so cacheSkladCijene must
            ' have a primary key of exactly those two columns in that order.
            Dim bolja As Boolean = False
            Dim par(-1) As Object
            ReDim par(1)

            Dim NR As DataRow
            Dim CR As DataRow
            Dim i As Integer
            For i = 0 To DT.Rows.Count - 1
                bolja = False
                Dim n As Integer
                For n = 0 To DS.Tables(0).Rows.Count - 1
                    ' DT rows whose code does not appear on any fetched row get a label built from
                    ' cached warehouse prices.
                    If DT.Rows(i).Item("SKC_SIFRA") = DS.Tables(0).Rows(n).Item("RMS_SIFRA") Then
                        bolja = True
                        Exit For
                    End If
                Next n
                If bolja = False Then
                    par(0) = Sklad
                    par(1) = DT.Rows(i).Item("SKC_SIFRA")
                    ' A code not found in the cache gets no label at all.
                    CR = classCjenovnik.cacheSkladCijene.Rows.Find(par)
                    If CR Is Nothing = False Then
                        ' Text columns that later go straight into Replace get a single space, and
                        ' the package size is set to 1. Other columns stay null, so their tags
                        ' print empty through NullToPrazno.
                        NR = DS.Tables(0).NewRow
                        NR.Item("RMS_SIFRA") = CR.Item("SKC_SIFRA")
                        NR.Item("RMZ_DOK") = " "
                        NR.Item("ART_NAZIV") = CR.Item("ART_NAZIV")
                        NR.Item("RMZ_TKM") = " "
                        NR.Item("RMS_UNESENIBARKOD") = " "
                        NR.Item("ART_PAKOVANJE") = 1
                        NR.Item("ART_JM") = CR.Item("ART_JM")
                        NR.Item("RMS_VPC") = CR.Item("SKC_CIJENABEZ")
                        ' Same price choice as the earlier pass over the service rows, applied to
                        ' the cached net and gross prices.
                        NR.Item("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, CR.Item("SKC_CIJENABEZ"), CR.Item("SKC_CIJENASA"))
                        DS.Tables(0).Rows.Add(NR)
                    End If
                End If
            Next i

        End If
        'dodavanje s nultom kolicinom - kraj

        If isPaketi Then
            Dim n As Integer
            ' A For loop reads its upper bound once, so copies appended by ImportRow are not
            ' visited again and are not multiplied a second time in this pass.
            For n = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(n).Item("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(n).Item("RMS_IZLAZ")) <> 0D Then
                    ' A zero package size becomes 1 so the division below cannot divide by zero.
                    If DS.Tables(0).Rows(n).Item("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(n).Item("ART_PAKOVANJE") = 1
                    ' The sum is made whole before dividing, and the quotient is rounded up. For
                    ' example, 24 in a package of 6 gives 4 labels, and 10 in a package of 4 gives
                    ' 2.5, which becomes 3 labels.
                    Dim imax As Integer = CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(n).Item("RMS_ULAZ") + DS.Tables(0).Rows(n).Item("RMS_IZLAZ")) / DS.Tables(0).Rows(n).Item("ART_PAKOVANJE")))
                    Dim i As Integer
                    ' The original row is already the first label, so this adds imax minus 1
                    ' copies; an imax of 1 or less adds none.
                    For i = 2 To imax
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(n))
                    Next i
                End If
            Next n
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            ' For a document, VD 72 takes its copy count from RMS_ZAVISNI_NIV; every other VD uses
            ' incoming plus outgoing quantity.
            If DT Is Nothing Then
                Dim n As Integer
                For n = 0 To DS.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(n).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            Dim imax As Integer = DS.Tables(0).Rows(n).Item("RMS_ZAVISNI_NIV")
                            Dim i As Integer
                            For i = 2 To imax
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(n))
                            Next i
                        End If
                    Else
                        If DS.Tables(0).Rows(n).Item("RMS_ULAZ") + DS.Tables(0).Rows(n).Item("RMS_IZLAZ") <> 0D Then
                            ' Assigning the decimal sum to an Integer rounds to even, so 2.5 gives
                            ' 2 labels and 3.5 gives 4.
                            Dim imax As Integer = DS.Tables(0).Rows(n).Item("RMS_ULAZ") + DS.Tables(0).Rows(n).Item("RMS_IZLAZ")
                            Dim i As Integer
                            For i = 2 To imax
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(n))
                            Next i
                        End If
                    End If
                Next n

            Else
                Dim n As Integer
                ' With a price list, both passes run. The bound here is read after the package
                ' pass, so copies it appended are multiplied too. Each DT row with the same code
                ' adds its own KOL minus 1 copies.
                For n = 0 To DS.Tables(0).Rows.Count - 1
                    Dim k As Integer
                    For k = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(n).Item("RMS_SIFRA") = DT.Rows(k).Item("SKC_SIFRA") Then
                            ' The loop variable is Object, so KOL is used late-bound as the upper
                            ' limit; a KOL of 1 or less adds nothing.
                            For i As Object = 2 To DT.Rows(k).Item("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(n))
                            Next i
                        End If
                    Next k
                Next n

            End If


        End If


        ' RMS_SERBR is reused to carry the document year for the [GODINA] tag, or stays empty when
        ' the row has no document date.
        For n As Integer = 0 To DS.Tables(0).Rows.Count - 1
            If NullToPrazno(DS.Tables(0).Rows(n).Item("RMZ_DATDOK")) = "" Then
                DS.Tables(0).Rows(n).Item("RMS_SERBR") = ""
            Else
                DS.Tables(0).Rows(n).Item("RMS_SERBR") = Year(DS.Tables(0).Rows(n).Item("RMZ_DATDOK"))
            End If

        Next n
        DS.AcceptChanges()



        For n As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' Every row's category is overwritten with TipProizvoda, so [KATEGORIJA] always prints
            ' the argument rather than the service value.
            DS.Tables(0).Rows(n).Item("AGP_KATEGORIJA") = TipProizvoda
            ' Address A with e-mail E becomes "A (E)"; the importer address and phone are extended
            ' the same way, the phone with the web address after a space.
            DS.Tables(0).Rows(n).Item("PR_ADRESA") = DS.Tables(0).Rows(n).Item("PR_ADRESA") & " (" & DS.Tables(0).Rows(n).Item("PR_EMAIL") & ")"
            DS.Tables(0).Rows(n).Item("UV_ADRESA") = DS.Tables(0).Rows(n).Item("UV_ADRESA") & " (" & DS.Tables(0).Rows(n).Item("UV_EMAIL") & ")"
            DS.Tables(0).Rows(n).Item("UV_TEL") = DS.Tables(0).Rows(n).Item("UV_TEL") & " " & NullToPrazno(DS.Tables(0).Rows(n).Item("UV_WEB"))
        Next n
        DS.AcceptChanges()

        Dim a As String = ""
        Dim ss As String = ""
        ' Every row, copies included, gets its own fresh copy of the template. Replace is
        ' case-sensitive, so a tag not handled here, or written in another case, stays in the
        ' output literally.
        For n As Integer = 0 To DS.Tables(0).Rows.Count - 1
            a = ""
            a = txtZebraZPL.Text

            a = a.Replace("[SIFRA]", DS.Tables(0).Rows(n).Item("RMS_SIFRA"))
            a = a.Replace("[NAZIV]", DS.Tables(0).Rows(n).Item("ART_NAZIV"))
            a = a.Replace("[JM]", DS.Tables(0).Rows(n).Item("ART_JM"))
            a = a.Replace("[DOK]", DS.Tables(0).Rows(n).Item("RMZ_DOK"))
            ' The net price uses gZ decimal places, while the gross price is always formatted with
            ' 2.
            a = a.Replace("[VPC]", FormatNumber(DS.Tables(0).Rows(n).Item("RMS_VPC"), gZ))
            a = a.Replace("[MPC]", FormatNumber(DS.Tables(0).Rows(n).Item("RMS_MPC"), 2))
            a = a.Replace("[BARKOD]", DS.Tables(0).Rows(n).Item("RMS_UNESENIBARKOD"))
            a = a.Replace("[KATBR]", NullToPrazno(DS.Tables(0).Rows(n).Item("ART_KATBR")))
            a = a.Replace("[TK]", DS.Tables(0).Rows(n).Item("RMZ_TKM"))
            ' The currency comes from the firm, so every label shows the same value.
            a = a.Replace("[VAL]", GetFirma.DomVal)
            a = a.Replace("[GRUPA]", NullToPrazno(DS.Tables(0).Rows(n).Item("AGP_NAZIV")))
            a = a.Replace("[KATEGORIJA]", NullToPrazno(DS.Tables(0).Rows(n).Item("AGP_KATEGORIJA")))
            a = a.Replace("[DRZAVA]", NullToPrazno(DS.Tables(0).Rows(n).Item("DRZAVA_PORJEKLA")))
            a = a.Replace("[GODINA]", NullToPrazno(DS.Tables(0).Rows(n).Item("RMS_SERBR")))
            a = a.Replace("[PR_NAZIV]", NullToPrazno(DS.Tables(0).Rows(n).Item("PR_NAZIV")))
            a = a.Replace("[PR_ADRESA]", NullToPrazno(DS.Tables(0).Rows(n).Item("PR_ADRESA")))
            a = a.Replace("[PR_ZIP]", NullToPrazno(DS.Tables(0).Rows(n).Item("PR_ZIP")))
            a = a.Replace("[PR_GRAD]", NullToPrazno(DS.Tables(0).Rows(n).Item("PR_GRAD")))
            a = a.Replace("[PR_TEL]", NullToPrazno(DS.Tables(0).Rows(n).Item("PR_TEL")))
            a = a.Replace("[PR_FAX]", NullToPrazno(DS.Tables(0).Rows(n).Item("PR_FAX")))

            a = a.Replace("[UV_NAZIV]", NullToPrazno(DS.Tables(0).Rows(n).Item("UV_NAZIV")))
            a = a.Replace("[UV_ADRESA]", NullToPrazno(DS.Tables(0).Rows(n).Item("UV_ADRESA")))
            a = a.Replace("[UV_ZIP]", NullToPrazno(DS.Tables(0).Rows(n).Item("UV_ZIP")))
            a = a.Replace("[UV_GRAD]", NullToPrazno(DS.Tables(0).Rows(n).Item("UV_GRAD")))
            a = a.Replace("[UV_TEL]", NullToPrazno(DS.Tables(0).Rows(n).Item("UV_TEL")))


            ' Labels are joined with CRLF, so one template produces a run of back-to-back label
            ' blocks.
            ss = ss & a & vbCrLf


        Next n

        ' The finished text is only shown; nothing in this method sends it to a printer.
        MyNotePad(ss)


    End Sub


    ''' <summary>
    ''' Sends the string as raw bytes to TCP port 9100 at an IPv4 address. Any error, including a
    ''' host name that IPAddress.Parse rejects, is shown in a message box instead of being thrown.
    ''' The Finally block closes whichever of the stream and socket were created.
    ''' </summary>
    Public Sub PrintZPL_TCPIP(pIP As String, psZPL As String)

        Dim Socket As System.Net.Sockets.Socket = Nothing
        Dim Stream As System.Net.Sockets.NetworkStream = Nothing
        Try
            Dim ipPoint As New System.Net.IPEndPoint(System.Net.IPAddress.Parse(pIP), 9100)
            ' InterNetwork limits the socket to IPv4; an IPv6 address parses but cannot connect
            ' through it.
            Socket = New System.Net.Sockets.Socket(System.Net.Sockets.AddressFamily.InterNetwork, System.Net.Sockets.SocketType.Stream, System.Net.Sockets.ProtocolType.Tcp)
            Socket.Connect(ipPoint)
            Stream = New System.Net.Sockets.NetworkStream(Socket)
            ' ASCII encoding replaces each non-ASCII character, such as š, with "?", so template
            ' text must stay within ASCII to print as written.
            Dim ByteArray As [Byte]() = System.Text.Encoding.ASCII.GetBytes(psZPL)
            ' One write with no reply read; the data is handed off when the stream is closed in
            ' Finally.
            Stream.Write(ByteArray, 0, ByteArray.Length)
        Catch Ex As System.Exception
            MsgBox(Ex.Message & vbCrLf & Ex.ToString)
        Finally
            If Stream IsNot Nothing Then
                Stream.Close()
            End If
            If Socket IsNot Nothing Then
                Socket.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick a Windows printer and hands the ZPL string to
    ''' classRawPrinterHelper.SendStringToPrinter; cancelling the dialog sends nothing.
    ''' </summary>
    Public Sub PrintZPL_Direct(psZPL As String)

        Dim printerName As String = ""
        Dim pd As New Windows.Forms.PrintDialog
        ' Fresh settings make the dialog open on the system default printer rather than a previous
        ' choice.
        pd.PrinterSettings = New System.Drawing.Printing.PrinterSettings()

        If (DialogResult.OK = pd.ShowDialog(Me)) Then
            printerName = pd.PrinterSettings.PrinterName

            classRawPrinterHelper.SendStringToPrinter(printerName, psZPL)
            ' Shown as soon as SendStringToPrinter returns; its result is not read here.
            MessageBox.Show("Data sent to printer.")
        Else
            MessageBox.Show("Data not sent to printer.")
        End If

    End Sub

#End Region

End Class
