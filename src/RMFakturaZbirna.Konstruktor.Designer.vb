Partial Public Class RMFakturaZbirna
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

    Public Sub New(ByVal PodVD As String, ByVal DokNaslov As String, ByVal NizSklad As String, ByVal NizGrupa As String, ByVal ProsljedjenaNapomena As String, nizTipovaPartnera As String, Optional ByVal ParDok As String = "1", Optional ByVal ParMemo As String = "0", Optional ByVal ParBarKod As String = "0", Optional ByVal ParPrimalac As String = "0",
                        Optional ByVal ParRok As String = "0", Optional ByVal ParMasaZapremina As String = "0", Optional ByVal ParDodatniOpis As String = "0", Optional ByVal ParSerijski As String = "0", Optional ByVal ParPoGrupama As String = "0", Optional ByVal ParNeto As String = "0", Optional ByVal ParOznaka As String = "0", Optional ByVal ParPopustInfo As String = "0",
                        Optional ByVal ZPartner As String = "", Optional ByVal ZOdDat As DateTime = #12:00:00 AM#, Optional ByVal ZDoDat As DateTime = #12:00:00 AM#, Optional ByVal ZDPO As DateTime = #12:00:00 AM#,
                        Optional ByVal ZDok As String = "", Optional ByVal zObrJed As String = "", Optional ByVal zVrsta As Short = 0, Optional ByVal isEUR As Boolean = False, Optional ByVal isSaNizomDokumenata As Boolean = False, Optional ByVal isEmail As Boolean = False)
        InitializeComponent()
        If gK > 3 Then
            myGK = 3
        Else
            myGK = gK
        End If
        MyVrsta = zVrsta

        myIsMail = isEmail
        Dim ErrorChecking As String = ""
        Dim Izvjestaji1 As New DataSet("Izvjestaji1")

        Dim AppCloud As New CloudRM.CloudRMClient
        AppCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        AppCloud.ClientCredentials.UserName.Password = gAutoLoginPassword

        AppCloud.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        'tipovi partnera...
        Dim strTPlaintxt As String = ""
        Dim strTEncrypted As String = ""
        If Not String.IsNullOrEmpty(nizTipovaPartnera) Then
            strTPlaintxt = EncryptString(nizTipovaPartnera, strTEncrypted)
            strTPlaintxt = strTEncrypted & strTPlaintxt
        End If
        'tipovi partnera...

        Try
            Izvjestaji1 = AppCloud.PrintFakturaZbirna(gFirmaGUID _
                                                     , NizSklad _
                                                     , NizGrupa _
                                                     , ZPartner _
                                                     , ZOdDat _
                                                     , ZDoDat _
                                                     , ZDPO _
                                                     , ZDok _
                                                     , GetFirma.KontoKupcaPrelazni _
                                                     , zVrsta _
                                                     , strTPlaintxt _
                                                     , ErrorChecking)
            AppCloud.Close()
            If Not String.IsNullOrEmpty(ErrorChecking) Then
                WarningMessage(ErrorChecking)
                Exit Sub
            End If

        Catch ex As Net.WebException
            AppCloud.Abort()
            GlobalWebServiceMessage()
            Exit Sub

        Catch ex As Exception
            AppCloud.Abort()
            GlobalServiceMessage("RMFakturaZbirna", ex.ToString)
            Exit Sub
        End Try

        Dim CBred As Integer = 0
        Dim OpisDodatni As String = ""
        Dim idxMatPaketi As Integer = 0

        Dim datkurs As Date

        Dim KursUEvro As Decimal = 1

        Dim hshFiskalni As New Hashtable
        Dim hshBrojDokumenta As New Hashtable

        fldDatum.Text = FormatDateTime(ZDoDat, DateFormat.ShortDate)
        fldDPO.Text = FormatDateTime(ZDPO, DateFormat.ShortDate)
        fldDok.Text = ZDok

        fldOtpremnica.Text = ZDok
        fldDatumOtpreme.Text = FormatDateTime(ZDoDat, DateFormat.ShortDate)
        fldNacinPlacanja.Text = "Virman"

        fldObrJed.Text = classObrJed.cacheObrJed.Rows.Find(zObrJed)("OJ_NAZIV")
        fldMjestoIzdavanja.Text = NullToPrazno(classObrJed.cacheObrJed.Rows.Find(zObrJed)("G_GRADIME"))

        fldNapomena.Text = ProsljedjenaNapomena
        fldPNB.Text = ZDok & "-" & Month(ZDoDat) & "-" & Year(ZDoDat)

        'kreiramo neki glavni dataset 
        For CBred = 0 To Izvjestaji1.Tables("Faktura").Rows.Count - 1
            OpisDodatni = ""
            If CBred = 0 Then
                idxMatPaketi = Izvjestaji1.Tables("Faktura").Rows(CBred)("KONTO")
                Dim sifDomVal As String = Izvjestaji1.Tables("Faktura").Rows(0)("VALUTA")
                Dim zDatumDokumenta As Date = Izvjestaji1.Tables("Faktura").Rows(CBred)("DATDOK")
                KursUEvro = classKursnaLista.GetKursNaDatumLINQ(sifDomVal, zDatumDokumenta, datkurs)
            End If
            If Not hshFiskalni.Contains(Izvjestaji1.Tables("Faktura").Rows(CBred)("FISKLANI_ISJECAK")) Then
                hshFiskalni.Add(Izvjestaji1.Tables("Faktura").Rows(CBred)("FISKLANI_ISJECAK"), Izvjestaji1.Tables("Faktura").Rows(CBred)("FISKLANI_ISJECAK"))
            End If
            If Not hshBrojDokumenta.Contains(Izvjestaji1.Tables("Faktura").Rows(CBred)("DOK")) Then
                hshBrojDokumenta.Add(Izvjestaji1.Tables("Faktura").Rows(CBred)("DOK"), Izvjestaji1.Tables("Faktura").Rows(CBred)("DOK"))
            End If
            If NullToPrazno(Izvjestaji1.Tables("Faktura").Rows(CBred)("KO")) <> "" Then
                Izvjestaji1.Tables("Faktura").Rows(CBred)("NAPOMENA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("NAPOMENA")
            End If

            Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTPOSRACUNICA") = classPolitike.BazaToDisplay_Broj(NullToPrazno(Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTPOSRACUNICA")))
            Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTOPIS") = classPolitike.BazaToDisplay_Naziv(NullToPrazno(Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTOPIS")))

            If ParDok = "3" Then
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENABEZ") = Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENABEZ") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTBEZ") = Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTBEZ") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ") = Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ_PRECIZNI") = Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ_PRECIZNI") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENASA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENASA") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTSA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTSA") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSBEZ") = Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSBEZ") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSSA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSSA") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("UPLATA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("UPLATA") / KursUEvro
                Izvjestaji1.Tables("Faktura").Rows(CBred)("OSNOVICA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("OSNOVICA") / KursUEvro
            Else
                Izvjestaji1.Tables("Faktura").Rows(CBred)("VALUTA") = GetFirma.DomVal
            End If
            Izvjestaji1.Tables("Faktura").Rows(CBred)("MJESTOIZDAVANJA") = GetMjestoIzdavanja(idxMatPaketi)

            'ovo je da bismo mogli prikazati neto cijene
            If ParNeto = "1" Then
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENABEZ") = Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTBEZ")
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENASA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTSA")
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTPOSRACUNICA") = String.Empty
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTOPIS") = String.Empty
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUST") = 0D
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTPOS") = 0D
            End If
            If ParDodatniOpis = "1" Then

                DetailReport.Visible = True

                If Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTPOSRACUNICA") <> "" Then
                    If OpisDodatni = "" Then
                        OpisDodatni = LR(1077) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTPOSRACUNICA") & "%"
                    Else
                        OpisDodatni = OpisDodatni & ", " & LR(1077) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUSTPOSRACUNICA") & "%"
                    End If
                End If

                If ParSerijski = "1" Then
                    If NullToPrazno(Izvjestaji1.Tables("Faktura").Rows(CBred)("SERBR").ToString.Trim) <> "" Then
                        If OpisDodatni = "" Then
                            OpisDodatni = LR(1273) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("SERBR")
                        Else
                            OpisDodatni = OpisDodatni & ", " & LR(1273) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("SERBR")
                        End If
                    End If
                    If NullToPrazno(Izvjestaji1.Tables("Faktura").Rows(CBred)("GARANCIJA").ToString.Trim) <> "" Then
                        If OpisDodatni = "" Then
                            OpisDodatni = LR(345) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("GARANCIJA")
                        Else
                            OpisDodatni = OpisDodatni & ", " & LR(345) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("GARANCIJA")
                        End If
                    End If
                End If

                If ParRok = "1" Then
                    If OpisDodatni = "" Then
                        OpisDodatni = LR(1663) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("ROKTRAJANJA")
                    Else
                        OpisDodatni = OpisDodatni & ", " & LR(1663) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("ROKTRAJANJA")
                    End If
                End If

                If ParMasaZapremina = "1" Then
                    If Izvjestaji1.Tables("Faktura").Rows(CBred)("MASA") <> 0 Or Izvjestaji1.Tables("Faktura").Rows(CBred)("MASABRUTO") <> 0 Then
                        If OpisDodatni = "" Then

                            OpisDodatni = LR(342) & ":" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("MASA"), 2) & "/" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("MASABRUTO"), 2)
                        Else
                            OpisDodatni = OpisDodatni & ", " & LR(342) & ":" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("MASA"), 2) & "/" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("MASABRUTO"), 2)

                        End If
                    End If
                    If Izvjestaji1.Tables("Faktura").Rows(CBred)("ZAPREMINA") <> 0 Then
                        If OpisDodatni = "" Then

                            OpisDodatni = LR(1779) & ":" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("ZAPREMINA"), 2)
                        Else
                            OpisDodatni = OpisDodatni & ", " & LR(1779) & ":" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("ZAPREMINA"), 2)

                        End If
                    End If
                End If

                If ParBarKod = "0" Then
                    If NullToPrazno(Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_BARKOD")) <> "" Then
                        If OpisDodatni = "" Then
                            OpisDodatni = LR(339) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_BARKOD")
                        Else
                            OpisDodatni = OpisDodatni & ", " & LR(339) & ":" & Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_BARKOD")
                        End If
                    End If
                ElseIf ParBarKod = "2" Then
                    If OpisDodatni = "" Then
                        OpisDodatni = LR(339) & ":" & GetBarKodNiz(Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_SIFRA"))
                    Else
                        OpisDodatni = OpisDodatni & ", " & LR(339) & ":" & GetBarKodNiz(Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_SIFRA"))
                    End If
                End If

                If ParDok = "5" Then
                    If Izvjestaji1.Tables("Faktura").Rows(CBred)("TROSARINA") <> 0 Then
                        If OpisDodatni = "" Then

                            OpisDodatni = LR(1932) & ":" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("TROSARINA"), 2)
                        Else
                            OpisDodatni = OpisDodatni & ", " & LR(1932) & ":" & FormatNumber(Izvjestaji1.Tables("Faktura").Rows(CBred)("TROSARINA"), 2)

                        End If
                    End If
                End If

                If OpisDodatni = "" Then
                    Izvjestaji1.Tables("Faktura").Rows(CBred)("DODATNIOPIS") = Izvjestaji1.Tables("Faktura").Rows(CBred)("DODATNIOPIS")
                Else
                    Izvjestaji1.Tables("Faktura").Rows(CBred)("DODATNIOPIS") = OpisDodatni & " " & Izvjestaji1.Tables("Faktura").Rows(CBred)("DODATNIOPIS")
                End If

            Else

                DetailReport.Visible = False

            End If

        Next

        Dim hslBrDok As New SortedList
        For Each pair As DictionaryEntry In hshFiskalni
            hslBrDok.Add(pair.Key, pair.Value)
        Next
        Dim strFiskalniOblasti As String = ""
        Dim tmpStrFiskalnaOblast As String = ""
        For CBred = 0 To hslBrDok.Count - 1
            tmpStrFiskalnaOblast = NullToPrazno(hslBrDok.GetKey(CBred).ToString)
            If tmpStrFiskalnaOblast = "" Then tmpStrFiskalnaOblast = "n/a"
            If strFiskalniOblasti = "" Then
                strFiskalniOblasti = tmpStrFiskalnaOblast
            Else
                strFiskalniOblasti = strFiskalniOblasti & "," & tmpStrFiskalnaOblast
            End If
        Next
        lblFiskalni.Text = "Uključeni BF (" & hslBrDok.Count & "): " & strFiskalniOblasti

        Dim hslBrDokBrojDok As New SortedList
        For Each pair As DictionaryEntry In hshBrojDokumenta
            hslBrDokBrojDok.Add(pair.Key, pair.Value)
        Next
        Dim strBrojDokumenta As String = ""
        For CBred = 0 To hslBrDokBrojDok.Count - 1
            tmpStrFiskalnaOblast = NullToPrazno(hslBrDokBrojDok.GetKey(CBred).ToString)
            If tmpStrFiskalnaOblast = "" Then tmpStrFiskalnaOblast = "n/a"
            If strBrojDokumenta = "" Then
                strBrojDokumenta = tmpStrFiskalnaOblast
            Else
                strBrojDokumenta = strBrojDokumenta & "," & tmpStrFiskalnaOblast
            End If
        Next
        If isSaNizomDokumenata Then fldNapomena.Text = fldNapomena.Text & vbNewLine & "Uključeni Dokumenti (" & hslBrDokBrojDok.Count & "): " & strBrojDokumenta

        'kraj glavnog 
        For CBred = 0 To Izvjestaji1.Tables("Faktura").Rows.Count - 1
            Dim PartneriClass As New classPartneri(Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_GRUPA"))
            If PartneriClass IsNot Nothing Then
                Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_GRUPA") = Izvjestaji1.Tables("Faktura").Rows(CBred)("ARTIKAL_GRUPA") & " " & PartneriClass.Naziv
            End If
        Next
        Izvjestaji1.Tables("Faktura").AcceptChanges()

        If isEUR Then
            For CBred = 0 To Izvjestaji1.Tables("Faktura").Rows.Count - 1
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENABEZ") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENABEZ") / 1.95583D, gZ)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTBEZ") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTBEZ") / 1.95583D, gZ)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ") / 1.95583D, gZ)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ_PRECIZNI") = Izvjestaji1.Tables("Faktura").Rows(CBred)("POREZ_PRECIZNI") / 1.95583D
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENASA") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENASA") / 1.95583D, 2)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTSA") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("CIJENAPOPUSTSA") / 1.95583D, 2)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSBEZ") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSBEZ") / 1.95583D, 2)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSSA") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("IZNOSSA") / 1.95583D, 2)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("UPLATA") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("UPLATA") / 1.95583D, 2)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("OSNOVICA") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("OSNOVICA") / 1.95583D, 2)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUST_IZNOS") = FMDec(Izvjestaji1.Tables("Faktura").Rows(CBred)("POPUST_IZNOS") / 1.95583D, 2)
                Izvjestaji1.Tables("Faktura").Rows(CBred)("VALUTA") = "EUR"
            Next
            Izvjestaji1.AcceptChanges()
        End If

        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(Izvjestaji1.Tables("Faktura").Copy)

        'popunjavanje kompanijskih statickih podataka
        lblFirmaNaziv.Text = GetFirma.FirmaIme
        lblFirmaAdresa.Text = GetFirma.Adresa
        lblFirmaZipGrad.Text = GetFirma.ZIP & " " & GetFirma.GradIme
        lblFirmaTel.Text = "Tel:" & GetFirma.Tel

        lblFirmaEMail.Text = GetFirma.Email
        lblFirmaWWW.Text = GetFirma.WWWW
        lblFirmaJIB.Text = GetFirma.JIB
        lblFirmaPIB.Text = GetFirma.PIB
        lblFirmaSud.Text = GetFirma.SUD
        lblRacun1.Text = GetFirma.BankaPlate & " " & GetFirma.RacunPlate

        DokNaslov = DokNaslov.Replace("(valuta)", "")
        If zVrsta = 2 Then
            lblFaktura.Text = "Zbirni predračun"
        Else
            lblFaktura.Text = DokNaslov
        End If
        lblKupac.Text = LR(495) & ":"
        lblPrimalac.Text = LR(686) & ":"
        lblDatum.Text = LR(261) & ":"
        lblDPO.Text = LR(933) & ":"

        lblNacinPlacanja.Text = LR(1271) & ":"

        lblMjestoIzdavanja.Text = LR(2160) & ":" 'mjestoprometa
        lblKomercijalist.Text = LR(932) & ":"

        lblOtpremnica.Text = LR(1250) & ":"
        lblDatumOtpremnice.Text = LR(2027) & ":"
        lblValuta.Text = LR(710) & ":"

        lblRBr.Text = LR(2734)  'r.b.
        lblARTIKAL.Text = LR(346)  'artikal
        lblSIFRA.Text = LR(181)  'sifra
        lblNAZIV.Text = LR(336) 'naziv
        lblJM.Text = LR(1073)    'jm
        lblKOL.Text = LR(929)    'kol
        lblCIJENABEZ.Text = LR(1995)
        lblCIJENASA.Text = LR(1998)    'cijena sa
        lblPOPUST.Text = LR(1077).Substring(0, 4) & ". %" 'popust
        lblCIJENAPOPUSTBEZ.Text = LR(922) & " - " & LR(1077) 'cijena-popust bez
        lblCijenaPopustSa.Text = LR(922) & " - " & LR(1077) 'cijena-popust sa
        lblCijenaBezCijena.Text = LR(922)
        lblCijenaSaCijena.Text = LR(922)

        lblPOREZ.Text = LR(1970)    'porez
        lblPorezIznos.Text = LR(709)

        lblIZNOSBEZ.Text = LR(2031)    'iznos bez PDV-a
        lblIZNOSSA.Text = LR(2032)    'iznos sa PDV-om

        lbsZaokruzenje.Text = LR(2735) & ":"
        lbsIZNOSBEZ.Text = LR(2031) & ":"
        lbsPOREZ.Text = LR(1970) & ":"
        lbsIZNOSSA.Text = LR(2032) & ":"


        lbsPopust.Text = LR(557) & " " & LR(1077) & ":"

        lbsUplata.Text = LR(1430) & ":"
        lbsZaPlatiti.Text = LR(1431) & ":"

        lblFakturirao.Text = LR(1533)    'fakturisao
        lblOvlastena.Text = LR(2238)        'ovlascen osa

        If ParDok = "1" Or ParDok = "3" Or ParDok = "5" Then
            lblPreuzeo.Text = LR(2033)
        Else
            lblPreuzeo.Text = LR(917)    'preuzeo
        End If

        lblFakturirao2.Text = GetUser.Ime & " " & GetUser.Prezime
        lblOvlastena2.Text = GetFirma.Direktor

        lblKorisnik.Text = "lorneTra Cloud korisnik:" & GetFirma.FirmaIme
        lblPNB.Text = LR(699) & ": "
        lblOsnovica.Text = LR(2036) & ": "


        lblZapremina.Text = LR(1779) & ":"
        lblMasa.Text = LR(342) & ":"

        lblTrosarina.Text = LR(1932) & ":"
        lblPrelevman.Text = LR(2026) & ":"

        fldKOL.DataBindings(0).FormatString = "{0:n" & myGK & "}"
        fldPopust.DataBindings(0).FormatString = "{0:n2}"
        fldPOREZ.DataBindings(0).FormatString = "{0:n2}"

        fldCIJENABEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldCIJENAPOPUSTBEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldIZNOSBEZ.DataBindings(0).FormatString = "{0:n2}"
        fldCIJENASA.DataBindings(0).FormatString = "{0:n2}"
        fldCIJENAPOPUSTSA.DataBindings(0).FormatString = "{0:n2}"

        fldIZNOSSA.DataBindings(0).FormatString = "{0:n2}"

        If ParMasaZapremina = "0" Then
            lblZapremina.Visible = 0
            sumZapremina.Visible = 0
            lblMasa.Visible = 0
            sumMasa.Visible = 0
            sumMasaBruto.Visible = 0
        End If

        If ParDok <> "5" Then
            lblTrosarina.Visible = 0
            sumTrosarina.Visible = 0
            lblPrelevman.Visible = 0
            sumPrelevman.Visible = 0
            fldNapomena.LocationF = New System.Drawing.Point(0, lblTrosarina.LocationF.Y)

            If ParMasaZapremina = "0" Then
                fldNapomena.LocationF = New System.Drawing.Point(0, lblZapremina.LocationF.Y)
            End If
        End If

        If ParPoGrupama = "0" Then
            Bands.Remove(GHGrupa)
            Bands.Remove(GFGrupa)
        Else
            GHGrupa.Visible = True
        End If

        If ParPrimalac = "0" Then
            pnlPrimalac.Visible = False
            lblPrimalac.Visible = False
        End If

        If ParPopustInfo = "0" Then
            lbsPopust.Visible = False
            sumPOPUST.Visible = False

        End If

        If ParNeto = "1" Then


            lblCIJENASA.HeightF = 46.48
            fldCIJENAPOPUSTSA.LocationF = New System.Drawing.Point(555, 0)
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
            fldCIJENAPOPUSTBEZ.LocationF = New System.Drawing.Point(335, 0)
            fldCIJENAPOPUSTBEZ.WidthF = 147.81

            lbsPopust.Visible = 0
            sumPOPUST.Visible = 0

        End If

        If ParMemo = "0" Then

            GHLogo.Visible = True
            GHPredefinisano.Visible = False
            GHRTF.Visible = False
            GFLogo.Visible = True

            Dim sSlikaHeader As New IO.MemoryStream
            Dim sSlikaFooter As New IO.MemoryStream
            Dim ObjSklad As New classSklad(idxMatPaketi)
            Dim workpath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If Not workpath.EndsWith(IO.Path.DirectorySeparatorChar) Then workpath = workpath & IO.Path.DirectorySeparatorChar
            Try

                If ObjSklad.SKH_InUse Then
                    If IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_H_" & idxMatPaketi & "_HQ" & GetFirma.ImageExtenzija) Then
                        PBTop.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        sSlikaHeader = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_H_" & idxMatPaketi & "_HQ" & GetFirma.ImageExtenzija))
                        sSlikaHeader.Position = 0
                    ElseIf IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_H_" & idxMatPaketi & GetFirma.ImageExtenzija) Then
                        sSlikaHeader = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_H_" & idxMatPaketi & GetFirma.ImageExtenzija))
                        sSlikaHeader.Position = 0
                    End If
                    If IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_F_" & idxMatPaketi & "_HQ" & GetFirma.ImageExtenzija) Then
                        PBBottom.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        sSlikaFooter = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_F_" & idxMatPaketi & "_HQ" & GetFirma.ImageExtenzija))
                        sSlikaFooter.Position = 0
                    ElseIf IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_F_" & idxMatPaketi & GetFirma.ImageExtenzija) Then
                        sSlikaFooter = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_F_" & idxMatPaketi & GetFirma.ImageExtenzija))
                        sSlikaFooter.Position = 0
                    End If

                Else
                    If IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_H_HQ" & GetFirma.ImageExtenzija) Then
                        PBTop.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        sSlikaHeader = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_H_HQ" & GetFirma.ImageExtenzija))
                        sSlikaHeader.Position = 0
                    ElseIf IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then
                        sSlikaHeader = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija))
                        sSlikaHeader.Position = 0
                    End If
                    If IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_F_HQ" & GetFirma.ImageExtenzija) Then
                        PBBottom.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        sSlikaFooter = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_F_HQ" & GetFirma.ImageExtenzija))
                        sSlikaFooter.Position = 0
                    ElseIf IO.File.Exists(workpath & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija) Then
                        sSlikaFooter = New IO.MemoryStream(IO.File.ReadAllBytes(workpath & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija))
                        sSlikaFooter.Position = 0
                    End If

                End If
                If sSlikaHeader.Length > 0 Then PBTop.Image = Image.FromStream(sSlikaHeader)
                If sSlikaFooter.Length > 0 Then
                    PBBottom.Image = Image.FromStream(sSlikaFooter)
                Else
                    GFLogo.Visible = False
                End If


            Catch ex As Exception

            Finally
                ObjSklad.Dispose()
            End Try


        ElseIf ParMemo = "1" Then

            GHLogo.Visible = False
            GFLogo.Visible = False
            GHRTF.Visible = False
            GHPredefinisano.Visible = True

            'daj firmu skladiste idxMatPaketi
            Dim ObjSklad As New classSklad(idxMatPaketi)

            If ObjSklad.SKH_InUse Then
                lblFirmaNaziv.Text = ObjSklad.SKH_Naziv
                lblFirmaAdresa.Text = ObjSklad.SKH_Adresa
                lblFirmaZipGrad.Text = ObjSklad.SKH_ZIP & " " & ObjSklad.SKH_GradIme
                lblFirmaTel.Text = "Tel:" & ObjSklad.SKH_Telefon
                lblFirmaEMail.Text = ObjSklad.SKH_Email
                lblFirmaWWW.Text = ObjSklad.SKH_WWW
                lblFirmaJIB.Text = ObjSklad.SKH_JIB
                lblFirmaSud.Text = ObjSklad.SKH_SUD
                lblRacun1.Text = ObjSklad.SKH_Banka & " " & ObjSklad.SKH_Racun
            End If
            ObjSklad.Dispose()

        ElseIf ParMemo = "2" Then

            Dim dVSH As Decimal = 0

            GHLogo.Visible = True
            GFLogo.Visible = True
            GHPredefinisano.Visible = False
            GHRTF.Visible = False

            PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
            PBTop.HeightF = 1
            PBBottom.Borders = DevExpress.XtraPrinting.BorderSide.None
            PBBottom.HeightF = 1

            Dim CLBR As New classSklad(idxMatPaketi)
            If CLBR.SKH_InUse Then
                dVSH = (CLBR.SKH_VisinaHeadera * KOEFREPORTS) - 40
                If dVSH < 0 Then dVSH = 0
                GHLogo.HeightF = dVSH

                dVSH = (CLBR.SKH_VisinaFootera * KOEFREPORTS) - 40
                If dVSH < 0 Then dVSH = 0
                GFLogo.HeightF = dVSH

                PBBottom.HeightF = dVSH
            Else
                dVSH = (GetFirma.VisinaHeader * KOEFREPORTS) - 40
                If dVSH < 0 Then dVSH = 0
                GHLogo.HeightF = dVSH

                dVSH = (GetFirma.VisinaFooter * KOEFREPORTS) - 40
                If dVSH < 0 Then dVSH = 0
                GFLogo.HeightF = dVSH

                PBBottom.HeightF = dVSH
            End If
            CLBR.Dispose()

        ElseIf ParMemo = "3" Then



        End If


        If ParDok = "1" Or ParDok = "3" Or ParDok = "5" Then
        Else
            lblPreuzeo.Text = LR(917)    'preuzeo
        End If

        If ParOznaka = "0" Then
            lblOznaka.ForeColor = System.Drawing.Color.Red
            lblOznaka.Text = LR(1528)
        ElseIf ParOznaka = "1" Then
            lblOznaka.ForeColor = System.Drawing.Color.Blue
            lblOznaka.Text = LR(1529)
        ElseIf ParOznaka = "2" Then
            lblOznaka.Text = ""
        Else
            lblOznaka.ForeColor = System.Drawing.Color.Green
            lblOznaka.Text = LR(1329)
        End If

        Try
            fldRekap.Text = ""
            If ParPoGrupama = "1" Then

                Dim zaIspis As String = ""
                Dim dtRekap As New DataTable
                Dim DataSetHelper1 As New DataSetHelper

                dtRekap = DataSetHelper1.SelectGroupByInto("Tipovi", Izvjestaji1.Tables("Faktura"), "TIP_PRIMAOCA,SUM(KOL) KOL,SUM(IZNOSBEZ) IZNOSBEZ,SUM(IZNOSSA) IZNOSSA,SUM(POREZ_PRECIZNI) POREZ_PRECIZNI", "", "TIP_PRIMAOCA")

                zaIspis = zaIspis & "NAZIV                                     KOLIČINA       IZNOS BEZ PDV            PDV          IZNOS SA PDV" & vbNewLine
                zaIspis = zaIspis & "-----------------------------------------------------------------------------------------------------------" & vbNewLine
                For CBred = 0 To dtRekap.Rows.Count - 1
                    zaIspis = zaIspis & dtRekap.Rows(CBred)("TIP_PRIMAOCA").ToString.PadRight(40, " ")
                    zaIspis = zaIspis & FormatNumber(dtRekap.Rows(CBred)("IZNOSBEZ"), 2).PadLeft(30, " ")
                    zaIspis = zaIspis & FormatNumber(dtRekap.Rows(CBred)("POREZ_PRECIZNI"), 2).PadLeft(15, " ")
                    zaIspis = zaIspis & FormatNumber(dtRekap.Rows(CBred)("IZNOSSA"), 2).PadLeft(22, " ") & vbNewLine
                Next
                zaIspis = zaIspis & "-----------------------------------------------------------------------------------------------------------"


                Dim JedanRedDT As String = ""

                Dim zaIspis1 As String = ""
                Dim dtRekap1 As New DataTable
                Dim DataSetHelper11 As New DataSetHelper

                dtRekap1 = DataSetHelper11.SelectGroupByInto("Sifre", Izvjestaji1.Tables("Faktura"), "ARTIKAL_SIFRA,ARTIKAL_NAZIV,ARTIKAL_JM,SUM(KOL) KOL,SUM(IZNOSBEZ) IZNOSBEZ,SUM(IZNOSSA) IZNOSSA,SUM(POREZ_PRECIZNI) POREZ_PRECIZNI", "", "ARTIKAL_SIFRA,ARTIKAL_NAZIV,ARTIKAL_JM")

                For CBred = 0 To dtRekap1.Rows.Count - 1
                    JedanRedDT = dtRekap1.Rows(CBred)("ARTIKAL_SIFRA") & " " & dtRekap1.Rows(CBred)("ARTIKAL_NAZIV") & " (" & dtRekap1.Rows(CBred)("ARTIKAL_JM") & ")"
                    If JedanRedDT.Length > 39 Then JedanRedDT = JedanRedDT.Substring(0, 37) & "..."
                    zaIspis1 = zaIspis1 & JedanRedDT.PadRight(40, " ")
                    zaIspis1 = zaIspis1 & FormatNumber(dtRekap1.Rows(CBred)("KOL"), myGK).PadLeft(10, " ")
                    zaIspis1 = zaIspis1 & FormatNumber(dtRekap1.Rows(CBred)("IZNOSBEZ"), 2).PadLeft(20, " ")
                    zaIspis1 = zaIspis1 & FormatNumber(dtRekap1.Rows(CBred)("POREZ_PRECIZNI"), 2).PadLeft(15, " ")
                    zaIspis1 = zaIspis1 & FormatNumber(dtRekap1.Rows(CBred)("IZNOSSA"), 2).PadLeft(22, " ") & vbNewLine
                Next

                zaIspis1 = zaIspis1 & "-----------------------------------------------------------------------------------------------------------"
                dtRekap.Dispose()
                dtRekap1.Dispose()
                fldRekap.Text = zaIspis & vbNewLine & zaIspis1
            End If

        Catch ex As Exception
            fldNapomena.Text = ex.ToString
        End Try

        'Rekapitulacija poreza
        Dim sValue As String = ""
        Dim sPrint As String = ""

        sPrint = "Rekapitulacija poreza:" & vbNewLine
        sValue = ""
        sPrint = sPrint & "Stopa     %        Osnovica        PDV" & vbNewLine

        Dim dKursRekap As Decimal = 1
        If ParDok = "3" Then dKursRekap = KursUEvro

        For CBred = 0 To Izvjestaji1.Tables("Porezi").Rows.Count - 1
            sValue = Izvjestaji1.Tables("Porezi").Rows(CBred)("RMS_TARIFA")
            sPrint = sPrint & sValue
            sValue = Izvjestaji1.Tables("Porezi").Rows(CBred)("RMS_POREZPOS")
            sPrint = sPrint & sValue.PadLeft(10)

            If Not isEUR Then
                sValue = Izvjestaji1.Tables("Porezi").Rows(CBred)("Osnovica")
                If ParDok = "3" Then sValue = FormatNumber(Izvjestaji1.Tables("Porezi").Rows(CBred)("Osnovica") / dKursRekap, 2)
            Else
                sValue = FormatNumber(Izvjestaji1.Tables("Porezi").Rows(CBred)("Osnovica") / 1.95583D / dKursRekap, 2)
            End If
            sPrint = sPrint & sValue.PadLeft(16)

            If Not isEUR Then
                sValue = Izvjestaji1.Tables("Porezi").Rows(CBred)("Porez")
                If ParDok = "3" Then sValue = FormatNumber(Izvjestaji1.Tables("Porezi").Rows(CBred)("Porez") / dKursRekap, 2)
            Else
                sValue = FormatNumber(Izvjestaji1.Tables("Porezi").Rows(CBred)("Porez") / 1.95583D / dKursRekap, 2)
            End If
            sPrint = sPrint & sValue.PadLeft(11) & vbNewLine
        Next

        lblRekapitulacijaPoreza.Text = sPrint

        Izvjestaji1.Dispose()


    End Sub

#End Region
End Class
