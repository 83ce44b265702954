' Takes a finished payment from the POS screen through to a saved and fiscalised receipt. Both
' payment callbacks first fill the shared myKupac structure, either with the generic retail
' partner through PostaviPraznogKupca or from a classPartneri record (switching the buyer to its
' CentralaKupca partner when one is set). They then call SnimiSyncTouch to save the invoice, print
' it on the fiscal printer chosen by FiskVrstaG or with PrintRacunaNaSobu_SviFiskalni when a POSS
' id is given, and close the progress form that PrikaziProgresFormu opened. PlacanjeVeciCallback
' then marks the paid orders closed on a background thread, while
' PlacanjeCallBackBezZatvaranjaNarudzbi leaves them open, prints coupons, and starts a background
' exchange with the main database after every 25 receipts. modConstants.POSKasaLokalniSQL, read
' from the registry by CitanjeLokalnogSQLServera, decides whether each save and update call goes
' to the local SQL variant or the central one.
Imports DevExpress.Utils

Imports DevExpress.XtraPrinting

Imports DevExpress.XtraEditors

Imports DevExpress.XtraPivotGrid
Imports Microsoft.Win32
Partial Public Class TouchPOSForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Pays for the items in DTStavki without closing any orders. It sets up myKupac, saves through
    ''' SnimiSyncTouch, prints, reports any print failure, queues coupons and counts receipts toward
    ''' the next local SQL exchange. The order list argument takes no part in this path, so the
    ''' orders stay open after the receipt is saved.
    ''' </summary>
    Private Sub PlacanjeCallBackBezZatvaranjaNarudzbi(ByVal KupacZaUcitatiUKlasu As String, _
                                                      ByVal dummyNizNarudzbi As String, _
                                                      ByVal naruzbeSuZaglavlja As Boolean, _
                                                      ByVal NacinPlacanjaID As Integer, _
                                                      ByVal TipNacinaPlacanja As Short, _
                                                      ByVal IznosUplate As Decimal, _
                                                      ByVal IznosRacuna As Decimal, _
                                                      ByVal DTStavki As DataTable, _
                                                      ByVal odgodjenoPlacanje As Boolean, ByVal POSSID As Integer, ByVal brojSobe_SamoZaPrint As String)


        ' Filled by SnimiSyncTouch through its ByRef parameter with the new document's number,
        ' which is then passed on to every print and coupon call.
        Dim NoviDok As String = String.Empty


        Dim IDZaglavlja As Integer
        ' The print routines receive this by reference; a non-empty value after printing means the
        ' fiscal print failed while the receipt was already saved.
        Dim StamparskaPoruka As String = ""
        ' Resolved in three steps: the partner's own value, then the SKH_OBRJED column of the
        ' till's warehouse row in the cached warehouse table, then
        ' classObrJed.GetObrJedPrvuNasilno as the final fallback.
        Dim ObrJed As String = ""
        ' postavi kupac
        modPomocneFunkcije.SetHourGlass(True)
        ' postavi kupac
        If String.IsNullOrEmpty(KupacZaUcitatiUKlasu) = True Then
            ' No customer code means the generic retail partner is used. PostaviPraznogKupca
            ' returns without touching myKupac while the form is loading, so in that case the
            ' previous contents stay in place.
            PostaviPraznogKupca()

            ' A non-zero POSSID means the sale is charged to an account instead of being paid at
            ' the till, so the generic partner's default account is replaced with the firm's
            ' transitional account.
            If POSSID <> 0 Then
                myKupac.KontoPar = GetFirma.KontoKupcaPrelazni
            End If
        Else
            Dim clMyKupac As New classPartneri(KupacZaUcitatiUKlasu)

            ' With partner entry mode 1, Primalac always stays the partner that was entered, while
            ' the buyer (Kupac) may be switched below to that partner's CentralaKupca.
            If GetKasa.UnosPartnera = 1 Then

                ' ovdje sada ocitati obrjed i poslati ga u fakturu
                ObrJed = clMyKupac.ObrJed
                ' Example: a partner with no ObrJed at a till whose warehouse row has SKH_OBRJED
                ' set takes the warehouse value, and GetObrJedPrvuNasilno is not called.
                If String.IsNullOrEmpty(ObrJed) = True Then
                    ObrJed = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))

                    If String.IsNullOrEmpty(ObrJed) = True Then
                        Dim stepen As String = ""
                        ObrJed = classObrJed.GetObrJedPrvuNasilno(stepen)
                    End If
                End If

                myKupac.ObrJedPartner = ObrJed

                myKupac.Primalac = clMyKupac.Sifra
                myKupac.PrimalacOpis = clMyKupac.PuniOpisPrimaoca


                ' No CentralaKupca means the entered partner is also the buyer, so all buyer
                ' fields come from the same record.
                If String.IsNullOrEmpty(clMyKupac.CentralaKupca) = True Then
                    myKupac.Kupac = clMyKupac.Sifra
                    myKupac.NazivKupca = clMyKupac.Naziv
                    myKupac.DPOKupac = clMyKupac.DogovoreniDPO
                    myKupac.DrzavaKupac = clMyKupac.DrzavaPartnera
                    myKupac.KnjigaKIFKupac = clMyKupac.PDVKnjigaKIF

                    ' The account depends on TIP and country. TIP "254" with DrzavaPartnera equal
                    ' to the firm's DrzavaID gives KontoKupacBHPravno, TIP "254" with another
                    ' country gives KontoKupacSTPravno, and any other TIP gives
                    ' KontoKupacBHFizicko or KontoKupacSTFizicko by the same country test. This
                    ' branch does not look at odgodjenoPlacanje.
                    If clMyKupac.TIP = "254" Then
                        If clMyKupac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                        End If

                    Else
                        If clMyKupac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                        End If

                    End If

                    myKupac.KupacUpozorenje = clMyKupac.Upozorenje
                    myKupac.JIB = clMyKupac.JIB
                    myKupac.PIB = clMyKupac.PIB_LK
                    myKupac.ZIP = clMyKupac.Zip
                    myKupac.Adresa = clMyKupac.Ulica
                    myKupac.Grad = clMyKupac.GradIme
                    myKupac.TipPartnera = clMyKupac.TipPartnera
                    myKupac.PravnoFizicko = clMyKupac.TIP
                    ' The partner object is released once its values have been copied; myKupac
                    ' holds only plain values from here on.
                    clMyKupac.Dispose()
                Else
                    ' The entered partner is disposed and CentralaKupca is loaded in its place, so
                    ' every buyer field below describes the CentralaKupca partner while Primalac,
                    ' set above, still names the entered partner.
                    myKupac.Kupac = clMyKupac.CentralaKupca
                    clMyKupac.Dispose()
                    clMyKupac = New classPartneri(myKupac.Kupac)


                    myKupac.Kupac = clMyKupac.Sifra
                    myKupac.NazivKupca = clMyKupac.Naziv
                    myKupac.DPOKupac = clMyKupac.DogovoreniDPO
                    myKupac.DrzavaKupac = clMyKupac.DrzavaPartnera
                    myKupac.KnjigaKIFKupac = clMyKupac.PDVKnjigaKIF

                    ' A deferred payment always posts to the transitional account, whatever the
                    ' partner's TIP or country.
                    If odgodjenoPlacanje = True Then
                        myKupac.KontoPar = GetFirma.KontoKupcaPrelazni
                    Else
                        If clMyKupac.TIP = "254" Then
                            If clMyKupac.DrzavaPartnera = GetFirma.DrzavaID Then
                                myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                            Else
                                myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                            End If

                        Else
                            If clMyKupac.DrzavaPartnera = GetFirma.DrzavaID Then
                                myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                            Else
                                myKupac.KontoPar = GetFirma.KontoKupacSTFizicko

                            End If
                        End If
                    End If
                    myKupac.KupacUpozorenje = clMyKupac.Upozorenje
                    myKupac.JIB = clMyKupac.JIB
                    myKupac.PIB = clMyKupac.PIB_LK
                    myKupac.ZIP = clMyKupac.Zip
                    myKupac.Adresa = clMyKupac.Ulica
                    myKupac.Grad = clMyKupac.GradIme
                    myKupac.TipPartnera = clMyKupac.TipPartnera
                    clMyKupac.Dispose()
                End If
            Else
                ' In any other partner entry mode the entered partner is both buyer and recipient,
                ' and CentralaKupca is never consulted.
                myKupac.Kupac = clMyKupac.Sifra

                myKupac.NazivKupca = clMyKupac.Naziv
                myKupac.DPOKupac = clMyKupac.DogovoreniDPO
                myKupac.DrzavaKupac = clMyKupac.DrzavaPartnera
                myKupac.KnjigaKIFKupac = clMyKupac.PDVKnjigaKIF

                ' Same account rule as the CentralaKupca branch: a deferred payment takes the
                ' transitional account, otherwise TIP and country decide.
                If odgodjenoPlacanje = True Then
                    myKupac.KontoPar = GetFirma.KontoKupcaPrelazni
                Else
                    If clMyKupac.TIP = "254" Then
                        If clMyKupac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                        End If

                    Else
                        If clMyKupac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                        End If
                    End If
                End If
                myKupac.KupacUpozorenje = clMyKupac.Upozorenje


                ' ovdje sada ocitati obrjed i poslati ga u fakturu
                ObrJed = clMyKupac.ObrJed
                If String.IsNullOrEmpty(ObrJed) = True Then
                    ObrJed = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))

                    If String.IsNullOrEmpty(ObrJed) = True Then
                        Dim stepen As String = ""
                        ObrJed = classObrJed.GetObrJedPrvuNasilno(stepen)
                    End If
                End If

                myKupac.ObrJedPartner = ObrJed


                myKupac.Primalac = clMyKupac.Sifra
                myKupac.PrimalacOpis = clMyKupac.PuniOpisPrimaoca
                myKupac.JIB = clMyKupac.JIB
                myKupac.PIB = clMyKupac.PIB_LK
                myKupac.ZIP = clMyKupac.Zip
                myKupac.Adresa = clMyKupac.Ulica
                myKupac.Grad = clMyKupac.GradIme
                myKupac.TipPartnera = clMyKupac.TipPartnera
                clMyKupac.Dispose()
            End If
        End If
        ' kraj postavi kupca


        ' Ovdje sada treba snimiti racun ali sa snimiSyncTouch, dakle narudzbe se ostavljaju otvorene, ali se narudzbe uzimaju iz trenutnog
        ' momentalnog stanja, tj iz DTMain-a
        PrikaziProgresFormu()
        ' Saves the invoice with the current table number and the logged-in waiter's id. The
        ' returned header id and the NoviDok filled here are what the printers and coupons refer
        ' to.
        IDZaglavlja = SnimiSyncTouch(myKupac, NacinPlacanjaID, TipNacinaPlacanja, IznosUplate, IznosRacuna, DTStavki, brojStola, NoviDok, New Guid(clKonobar.UserID), POSSID)

        ' POSSID 0 is a normal till sale, printed on the fiscal device chosen by FiskVrstaG. Only
        ' the TRING routine also gets the table number, and an unlisted printer type prints
        ' nothing. Any other POSSID prints through the room routine instead.
        If POSSID = 0 Then
            Select Case FiskVrstaG
                Case modConstants.FiskalniPrinter.TRING
                    PrintRacuna_TRING(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", brojStola, StamparskaPoruka)
                Case modConstants.FiskalniPrinter.NSC
                    PrintRacuna_NSC(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)
                Case modConstants.FiskalniPrinter.PELDETIXTremol
                    PrintRacuna_PELDETIX(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)
                Case modConstants.FiskalniPrinter.ERP
                    PrintRacuna_ERP(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)
                Case modConstants.FiskalniPrinter.CONFIG
                    PrintRacuna_CONFIG(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)


                Case Else
            End Select
        Else
            ' naruzbe na sobu SVI FISKALNI
            PrintRacunaNaSobu_SviFiskalni(DTStavki, NoviDok, brojSobe_SamoZaPrint, StamparskaPoruka)
        End If

        ' The progress form shown before saving is closed only once printing has finished, so it
        ' covers both the save and the fiscal print.
        If fPomForm IsNot Nothing Then
            fPomForm.Close()
        End If
        ' Both messages appear only when a print routine reported a problem; the saved receipt is
        ' kept, and the second message points the user to retail invoices for later fiscalisation.
        If String.IsNullOrEmpty(StamparskaPoruka) = False Then
            WarningMessage(StamparskaPoruka)
            OKMessage("Račun je snimljen. Naknadnu fiskalizaciju možete uraditi kroz Maloprodajne fakture.")
        End If
        ' print cekova kase

        ' ovdje nakon snimanja racuna
        If Not classSklad.cacheSkladKasaGrupaPrint Is Nothing AndAlso classSklad.cacheSkladKasaGrupaPrint.Rows.Count > 0 Then
            ' Coupons are printed only when the cached till print group table exists and has at
            ' least one row.
            PrintKuponeAsync(DTStavki, 0, NoviDok, IDZaglavlja, clKonobar)
        End If

        ' ovje provjeriti da li se i na koji nacin vrsi razmjena sa glavnom bazom pa onda pokrenuti razmjenu
        brojOdstampanihRacuna_LokalniSQL += 1
        ' The counter goes up on every receipt whether or not local SQL is in use. Example: on the
        ' 25th receipt it reaches 25, is reset to 0, and an exchange starts if local SQL is
        ' active; receipts 26 to 49 do not trigger one.
        If brojOdstampanihRacuna_LokalniSQL >= 25 Then
            brojOdstampanihRacuna_LokalniSQL = 0
            If modConstants.POSKasaLokalniSQL = True Then
                ' RazmjenaProc runs on its own STA background thread so the till stays responsive
                ' and the thread does not keep the process alive when the form closes.
                razmjenaLokalniSQLThread = New Threading.Thread(Sub() RazmjenaProc(False, False))
                razmjenaLokalniSQLThread.IsBackground = True
                razmjenaLokalniSQLThread.Name = "RazmjenaDrugiThread"
                razmjenaLokalniSQLThread.TrySetApartmentState(Threading.ApartmentState.STA)
                razmjenaLokalniSQLThread.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Pays for DTStavki and then closes the orders listed in nizNarudbi. Customer setup, saving
    ''' and printing follow the same steps as PlacanjeCallBackBezZatvaranjaNarudzbi. After that it
    ''' starts OznaciNaruzbe on a background thread with the new header id instead of printing
    ''' coupons or counting receipts.
    ''' </summary>
    Private Sub PlacanjeVeciCallback(ByVal KupacZaUcitatiUKlasu As String, _
                                     ByVal nizNarudbi As String, _
                                     ByVal naruzbeSuZaglavlja As Boolean, _
                                     ByVal NacinPlacanjaID As Integer, _
                                     ByVal TipNacinaPlacanja As Short, _
                                     ByVal IznosUplate As Decimal, _
                                     ByVal IznosRacuna As Decimal, _
                                     ByVal DTStavki As DataTable, _
                                     ByVal odgodjenoPlacanje As Boolean, ByVal POSS_ID As Integer, ByVal brojSobe_SamoZaPrint As String)
        ' ova funkcija se poziva kod placanja na veci ekran, tipa Touch, Classic_veci, Classic_Novo, Laptop 15
        Dim IDZaglavlja As Integer

        Dim ObrJed As String = ""


        Dim NoviDok As String = String.Empty
        Dim clKupac_Primalac As classPartneri
        Dim StamparskaPoruka As String = ""

        ' Unlike the other callback, this test also treats a code made only of whitespace as no
        ' customer and falls back to the generic partner.
        If String.IsNullOrWhiteSpace(KupacZaUcitatiUKlasu) = True Then
            PostaviPraznogKupca()
            If POSS_ID <> 0 Then
                myKupac.KontoPar = GetFirma.KontoKupcaPrelazni
            End If
        Else
            clKupac_Primalac = New classPartneri(KupacZaUcitatiUKlasu)
            If GetKasa.UnosPartnera = 1 Then

                ' ovdje sada ocitati obrjed i poslati ga u fakturu
                ObrJed = clKupac_Primalac.ObrJed
                If String.IsNullOrEmpty(ObrJed) = True Then
                    ObrJed = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))

                    If String.IsNullOrEmpty(ObrJed) = True Then
                        Dim stepen As String = ""
                        ObrJed = classObrJed.GetObrJedPrvuNasilno(stepen)
                    End If
                End If

                ' ObrJed follows the same fallback as the other callback: the partner's value,
                ' then the warehouse row, then GetObrJedPrvuNasilno.
                myKupac.ObrJedPartner = ObrJed

                myKupac.Primalac = clKupac_Primalac.Sifra
                myKupac.PrimalacOpis = clKupac_Primalac.PuniOpisPrimaoca

                If String.IsNullOrEmpty(clKupac_Primalac.CentralaKupca) = True Then
                    myKupac.Kupac = clKupac_Primalac.Sifra
                    myKupac.NazivKupca = clKupac_Primalac.Naziv
                    myKupac.DPOKupac = clKupac_Primalac.DogovoreniDPO
                    myKupac.DrzavaKupac = clKupac_Primalac.DrzavaPartnera
                    myKupac.KnjigaKIFKupac = clKupac_Primalac.PDVKnjigaKIF

                    If clKupac_Primalac.TIP = "254" Then
                        If clKupac_Primalac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                        End If

                    Else
                        If clKupac_Primalac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                        End If

                    End If
                    myKupac.KupacUpozorenje = clKupac_Primalac.Upozorenje

                    myKupac.TipPartnera = clKupac_Primalac.TipPartnera
                    myKupac.PravnoFizicko = clKupac_Primalac.TIP

                    clKupac_Primalac.Dispose()
                Else
                    ' The entered partner is replaced by its CentralaKupca for every buyer field,
                    ' while Primalac, set just above, keeps the entered partner.
                    myKupac.Kupac = clKupac_Primalac.CentralaKupca
                    clKupac_Primalac.Dispose()
                    clKupac_Primalac = New classPartneri(myKupac.Kupac)
                    myKupac.Kupac = clKupac_Primalac.Sifra
                    myKupac.NazivKupca = clKupac_Primalac.Naziv
                    myKupac.DPOKupac = clKupac_Primalac.DogovoreniDPO
                    myKupac.DrzavaKupac = clKupac_Primalac.DrzavaPartnera
                    myKupac.KnjigaKIFKupac = clKupac_Primalac.PDVKnjigaKIF


                    ' A deferred payment always takes the transitional account; otherwise TIP
                    ' "254" chooses the Pravno accounts and any other TIP chooses the Fizicko
                    ' ones, each split by whether the partner's country is the firm's.
                    If odgodjenoPlacanje = True Then
                        myKupac.KontoPar = GetFirma.KontoKupcaPrelazni

                    Else
                        If clKupac_Primalac.TIP = "254" Then
                            If clKupac_Primalac.DrzavaPartnera = GetFirma.DrzavaID Then
                                myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                            Else
                                myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                            End If

                        Else
                            If clKupac_Primalac.DrzavaPartnera = GetFirma.DrzavaID Then
                                myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                            Else
                                myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                            End If

                        End If
                    End If

                    myKupac.KupacUpozorenje = clKupac_Primalac.Upozorenje
                    myKupac.JIB = clKupac_Primalac.JIB
                    myKupac.PIB = clKupac_Primalac.PIB_LK
                    myKupac.ZIP = clKupac_Primalac.Zip
                    myKupac.Adresa = clKupac_Primalac.Ulica
                    myKupac.Grad = clKupac_Primalac.GradIme
                    myKupac.TipPartnera = clKupac_Primalac.TipPartnera


                    clKupac_Primalac.Dispose()
                End If
            Else
                ' In any other partner entry mode one partner record supplies both buyer and
                ' recipient, and CentralaKupca is never read.
                myKupac.Kupac = clKupac_Primalac.Sifra
                myKupac.NazivKupca = clKupac_Primalac.Naziv
                myKupac.DPOKupac = clKupac_Primalac.DogovoreniDPO
                myKupac.DrzavaKupac = clKupac_Primalac.DrzavaPartnera
                myKupac.KnjigaKIFKupac = clKupac_Primalac.PDVKnjigaKIF

                If odgodjenoPlacanje = True Then
                    myKupac.KontoPar = GetFirma.KontoKupcaPrelazni

                Else
                    If clKupac_Primalac.TIP = "254" Then
                        If clKupac_Primalac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHPravno
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTPravno
                        End If

                    Else
                        If clKupac_Primalac.DrzavaPartnera = GetFirma.DrzavaID Then
                            myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
                        Else
                            myKupac.KontoPar = GetFirma.KontoKupacSTFizicko
                        End If
                    End If

                End If


                myKupac.KupacUpozorenje = clKupac_Primalac.Upozorenje

                ' ovdje sada ocitati obrjed i poslati ga u fakturu
                ObrJed = clKupac_Primalac.ObrJed
                If String.IsNullOrEmpty(ObrJed) = True Then
                    ObrJed = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))

                    If String.IsNullOrEmpty(ObrJed) = True Then
                        Dim stepen As String = ""
                        ObrJed = classObrJed.GetObrJedPrvuNasilno(stepen)
                    End If
                End If

                myKupac.ObrJedPartner = ObrJed


                myKupac.Primalac = clKupac_Primalac.Sifra
                myKupac.PrimalacOpis = clKupac_Primalac.PuniOpisPrimaoca
                myKupac.JIB = clKupac_Primalac.JIB
                myKupac.PIB = clKupac_Primalac.PIB_LK

                myKupac.ZIP = clKupac_Primalac.Zip
                myKupac.Adresa = clKupac_Primalac.Ulica
                myKupac.Grad = clKupac_Primalac.GradIme
                myKupac.TipPartnera = clKupac_Primalac.TipPartnera


                clKupac_Primalac.Dispose()
            End If
        End If


        ' Ovdje sada treba snimiti racun ali sa snimiSyncTouch, dakle narudzbe se ostavljaju otvorene, ali se narudzbe uzimaju iz trenutnog
        ' momentalnog stanja, tj iz DTMain-a
        PrikaziProgresFormu()

        ' NoviDok is filled here and passed to whichever print routine runs next. IDZaglavlja is
        ' later handed to OznaciNaruzbe as the id the closed orders are tied to.
        IDZaglavlja = SnimiSyncTouch(myKupac, NacinPlacanjaID, TipNacinaPlacanja, IznosUplate, IznosRacuna, DTStavki, brojStola, NoviDok, New Guid(clKonobar.UserID), POSS_ID)

        ' A zero POSS_ID is an ordinary till sale printed by fiscal printer type. Any other value
        ' goes to the account charge print, per the comment in that branch.
        Select Case POSS_ID
            Case 0
                Select Case FiskVrstaG
                    Case modConstants.FiskalniPrinter.TRING
                        PrintRacuna_TRING(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", brojStola, StamparskaPoruka)
                    Case modConstants.FiskalniPrinter.NSC
                        PrintRacuna_NSC(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)
                    Case modConstants.FiskalniPrinter.PELDETIXTremol
                        PrintRacuna_PELDETIX(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)
                    Case modConstants.FiskalniPrinter.ERP
                        PrintRacuna_ERP(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)
                    Case modConstants.FiskalniPrinter.CONFIG
                        PrintRacuna_CONFIG(IDZaglavlja, NoviDok, DTStavki, TipNacinaPlacanja, IznosUplate, "", StamparskaPoruka)
                    Case Else
                End Select
            Case Else
                ' id prodajnog mjesta je razlicit od nule, sto znaci da je soba ili slicno i da se ovo placanje naplacuje na account
                PrintRacunaNaSobu_SviFiskalni(DTStavki, NoviDok, brojSobe_SamoZaPrint, StamparskaPoruka)
        End Select
        If fPomForm IsNot Nothing Then
            fPomForm.Close()
        End If



        ' Shown only when a print routine filled StamparskaPoruka; the receipt itself is already
        ' saved by this point.
        If String.IsNullOrEmpty(StamparskaPoruka) = False Then
            WarningMessage(StamparskaPoruka)
            OKMessage("Račun je snimljen. Naknadnu fiskalizaciju možete uraditi kroz Maloprodajne fakture.")
        End If
        ' oznaci narudzbe kao zatvorene........!!!!!!!!!!!!!!!!!!
        SnimiThread = New Threading.Thread(Sub() OznaciNaruzbe(nizNarudbi, naruzbeSuZaglavlja, String.Empty, IDZaglavlja))
        ' The thread created just above passes nizNarudbi, the header flag and IDZaglavlja as
        ' sveUOtacID. Because it runs in the background, the callback returns before the orders
        ' are actually marked closed.
        SnimiThread.IsBackground = True
        SnimiThread.Name = "OznacavanjeNarudzbi"
        SnimiThread.Start()

    End Sub

    ''' <summary>
    ''' Runs only when trenutniDelegatPrinta is 0. It resets the customer to the generic partner and
    ''' prints the orders on the device chosen by narudzbeNa. When IznosUplate is exactly 1, it also
    ''' starts a background marking of the orders named in MozdaKupacZaZatvaranjeNarudzbe, passing
    ''' Kupac as the new customer for those orders.
    ''' </summary>
    Private Sub PlacanjeFormCallback(ByVal Kupac As String, ByVal NacinPlacanja As String, ByVal MozdaKupacZaZatvaranjeNarudzbe As String, ByVal IznosUplate As Decimal)
        If trenutniDelegatPrinta = 0 Then
            PostaviPraznogKupca()
            Select Case narudzbeNa
                Case KomeNarudzba.DOS
                    PrintNarudzbe_DOS(NacinPlacanja, "")
                Case KomeNarudzba.OPOS
                    PrintNarudzbe_OPOS(NacinPlacanja, "")
                Case KomeNarudzba.Fiskalni
                    PrintNarudzbe_SviFiskalni(NacinPlacanja, "")
            End Select

            ' IznosUplate acts as a flag here, not an amount. Example: 1 starts the marking
            ' thread, while 0 or 2 only prints.
            If IznosUplate = 1 Then
                ' samo onda spremamo na plasman u otvoreno ako je placanje
                SnimiThread = New Threading.Thread(Sub() OznaciNaruzbe(MozdaKupacZaZatvaranjeNarudzbe, False, Kupac, 0))
                ' The header id passed is 0, and the header flag is False, so the orders are
                ' marked without being tied to a saved invoice.
                SnimiThread.IsBackground = True
                SnimiThread.Name = "OznacavanjeNarudzbi"
                SnimiThread.Start()
            End If


        End If

    End Sub

    ''' <summary>
    ''' Runs on a background thread. It builds its own classPOSKasa with a reference to this form
    ''' and hands the order list, header flag, optional new customer and parent id to the local SQL
    ''' or central routine, as POSKasaLokalniSQL decides.
    ''' </summary>
    Private Sub OznaciNaruzbe(ByVal niz As String, ByVal narudzbeSuZaglavlja As Boolean, ByVal MoguciNoviKupacZaNaruzbe As String, ByVal sveUOtacID As Integer)
        Dim pk As New classPOSKasa(Me, Me.Name, NameOf(OznaciNaruzbe))


        If modConstants.POSKasaLokalniSQL = True Then
            pk.OznaciNarudzbeKaoZatvorene_LokalniSQL(niz, narudzbeSuZaglavlja, MoguciNoviKupacZaNaruzbe, sveUOtacID)
        Else
            pk.OznaciNaruzbeKaoZatvorene(niz, narudzbeSuZaglavlja, MoguciNoviKupacZaNaruzbe, sveUOtacID)
        End If

        ' The helper is created for this one call and released as soon as the marking routine
        ' returns.
        pk.Dispose()


    End Sub

    Friend Sub OznaciNarudzbeEnd(ByVal poruka As String, ByVal noviZagID As Integer, ByVal ovajKonobar As classUser)

    End Sub

    ''' <summary>
    ''' Fills myKupac with the firm's generic retail partner and fixed default values. The partner
    ''' name is looked up in the cached partner table, and ObrJed comes from the till's warehouse
    ''' row, falling back to GetObrJedPrvuNasilno.
    ''' </summary>
    Private Sub PostaviPraznogKupca()

        ' ovako se postavlja prazan kupac
        If isLoading = True Then
            ' While the form is loading nothing is changed, so callers then keep whatever myKupac
            ' already held.
            Exit Sub
        End If

        myKupac.Kupac = GetFirma.GenerickiPartnerMaloprodaje
        ' Rows.Find uses the generic partner code as the cached table's key; the same lookup also
        ' supplies PrimalacOpis further down.
        myKupac.NazivKupca = CStr(classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV"))
        myKupac.DPOKupac = 0
        myKupac.DrzavaKupac = GetFirma.DrzavaID
        myKupac.KnjigaKIFKupac = "1976"
        ' The generic partner always gets the firm's home-country Fizicko account; callers replace
        ' it with the transitional account when a POSS id is given.
        myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
        myKupac.KupacUpozorenje = ""

        ' ovdje sada ocitati obrjed i poslati ga u fakturu
        Dim ObrJed As String = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))
        ' Unlike the partner path, there is no partner-level ObrJed to try first, so an empty
        ' warehouse value goes straight to GetObrJedPrvuNasilno.
        If String.IsNullOrEmpty(ObrJed) = True Then
            Dim stepen As String = ""
            ObrJed = classObrJed.GetObrJedPrvuNasilno(stepen)
        End If

        myKupac.ObrJedPartner = ObrJed
        myKupac.Primalac = GetFirma.GenerickiPartnerMaloprodaje
        myKupac.PrimalacOpis = CStr(classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV"))
        myKupac.JIB = "0000000000000"
        myKupac.PIB = "000000000000"
        myKupac.ZIP = "71000"
        myKupac.Adresa = "Ulica"
        myKupac.Grad = "Sarajevo"
        myKupac.TipPartnera = ""
    End Sub

    ''' <summary>
    ''' Shows the progress form and keeps it in fPomForm, where the payment callbacks close it after
    ''' printing.
    ''' </summary>
    Private Sub PrikaziProgresFormu()
        fPomForm = New PomocnaShowForm("Fiskalizacija u toku...molimo pričekajte")
        fPomForm.Show()
        fPomForm.BringToFront()
        ' The short sleep and DoEvents let the new form paint before the caller starts the save
        ' and print on the same UI thread.
        System.Threading.Thread.Sleep(20)
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Builds a one-row payment table, copies the items into the form-level dtSnimanja, and saves
    ''' the invoice through classPOSKasa, using the local SQL routine or the central one as
    ''' POSKasaLokalniSQL decides. It returns the saved document's id, and NoviDok comes back filled
    ''' by that save call.
    ''' </summary>
    Private Function SnimiSyncTouch(ByVal Kupac As modConstants.KupacPrimalacStrukturaPOS, _
                                   ByVal NacinPlacanjaID As Short, _
                                   ByVal TipNacinaPlacanja As Short, _
                                   ByVal IznosUplate As Decimal, _
                                   ByVal IznosRacuna As Decimal, _
                                   ByVal DTStavki As DataTable, _
                                   ByVal brojStolaPrenesni As Short, _
                                   ByRef NoviDok As String, _
                                   ByVal UserID As Guid, ByVal POSS_ID As Integer) As Integer
        Dim DTNacinPlacanja As New DataTable("NP")
        ' A payment id of -1 uses the default retail payment table returned by classNaciniPlacanja
        ' and edits its first row. Any other id gets an empty table with the four columns filled
        ' in below.
        If NacinPlacanjaID = -1 Then
            ' ovdje ide klasa clNacinPlacanja, kao sirovi DT
            DTNacinPlacanja = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.MaloprodajnoSkladiste)
        Else
            DTNacinPlacanja.Columns.Add("NP_RMZ_ID", GetType(Integer))
            DTNacinPlacanja.Columns.Add("NP_ID", GetType(Integer))
            DTNacinPlacanja.Columns.Add("RMZ_ID", GetType(Integer))
            DTNacinPlacanja.Columns.Add("RMZ_UPLATA", GetType(Decimal))
        End If
        Dim NewRow As DataRow
        Dim UplataApp As Decimal = IznosUplate

        ' Example: payment type 0, bill 47.50 and 50.00 handed over gives UplataApp 47.50. With
        ' bill 47.50 and 40.00 paid, the 40.00 is kept, and any other payment type keeps the
        ' amount entered.
        If TipNacinaPlacanja = 0 AndAlso IznosRacuna < IznosUplate Then
            ' uzmi iznos racuna, slucaj kad je npr tip placanja gotovina i uzme mu vise od racuna..tada upisati samo vrijednost racuna
            UplataApp = IznosRacuna
        End If

        ' The default table must already have a row 0; only its id and amount are set.
        ' AcceptChanges then marks the edited row as unchanged.
        If NacinPlacanjaID = -1 Then
            DTNacinPlacanja.Rows(0)("NP_RMZ_ID") = NewInt()
            DTNacinPlacanja.Rows(0)("RMZ_UPLATA") = UplataApp
            DTNacinPlacanja.AcceptChanges()
        Else
            NewRow = DTNacinPlacanja.NewRow
            NewRow("NP_RMZ_ID") = NewInt()
            NewRow("NP_ID") = NacinPlacanjaID
            ' RMZ_ID is set to -1 on the new payment row before the invoice exists.
            NewRow("RMZ_ID") = -1
            NewRow("RMZ_UPLATA") = UplataApp
            DTNacinPlacanja.Rows.Add(NewRow)
        End If

        dtSnimanja = New DataTable("DTStavke")
        ' DataTable.Copy gives the save call its own structure and data, so changes made while
        ' saving do not reach the caller's DTStavki, which is still used for printing.
        dtSnimanja = DTStavki.Copy
        Dim clPOSK As New classPOSKasa
        Dim IDDoc As Integer = 0
        Dim IznosPrihoda As Decimal
        IznosPrihoda = 0
        If POSKasaLokalniSQL = True Then
            ' u dole line, NoviDok ima svrhu pogledati napomenu u 'k1.SnimiRacunSyncTouch'
            IDDoc = clPOSK.SnimiRacunSyncTouch_LokalniSQL(Kupac, dtSnimanja, DTNacinPlacanja, GetKasa.Skladiste, _
                                    GetKasa.Kasa, String.Empty, String.Empty, brojStolaPrenesni, CShort(20 + myVS), 0, 0, NoviDok, _
                                    gPOSSmjena, String.Empty, UserID, POSS_ID, String.Empty, String.Empty, myKontakt, IznosPrihoda, -1)
        Else
            ' The document type passed is 20 plus myVS, and the till, warehouse, shift, user, POSS
            ' id and contact follow. Apart from the database target, this is the same call as the
            ' local SQL branch.
            IDDoc = clPOSK.SnimiRacunSyncTouch(Kupac, dtSnimanja, DTNacinPlacanja, GetKasa.Skladiste, _
                                   GetKasa.Kasa, String.Empty, String.Empty, brojStolaPrenesni, CShort(20 + myVS), 0, 0, NoviDok, _
                                   gPOSSmjena, String.Empty, UserID, POSS_ID, String.Empty, String.Empty, myKontakt, IznosPrihoda, -1)
        End If



        clPOSK.Dispose()

        Return IDDoc

    End Function

    ''' <summary>
    ''' Sets configZavrsioRacun to True; the integer argument is ignored.
    ''' </summary>
    Private Sub OslobodiConfigOdCekanja(ByVal dummyPar As Integer)
        configZavrsioRacun = True

    End Sub

    ''' <summary>
    ''' Writes BF into the invoice header identified by uZagID, through the local SQL or central
    ''' routine as POSKasaLokalniSQL decides.
    ''' </summary>
    Private Sub UbaciBFuFakturu(ByVal uZagID As Integer, ByVal BF As Integer)
        If modConstants.POSKasaLokalniSQL = True Then
            classRMZag.Faktura_UbaciBF_LokalniSQL_POS(uZagID, BF)
        Else
            classRMZag.Faktura_UbaciBF(uZagID, BF)
        End If
    End Sub

    ''' <summary>
    ''' Switches between the waiter panel and the work panel. Nothing changes for shop-type tills
    ''' (PRODAVNICA). presretniEnterKartice stays True for the whole switch.
    ''' </summary>
    Private Sub PostaviPanelRad(ByVal ulazimo As Boolean)
        ' While this flag is set, btnNazadKonobar_Click returns at once, so a click raised during
        ' the panel switch cannot start a second switch.
        presretniEnterKartice = True
        If Not GetKasa.RestoranskaKasaTip = modConstants.RestoranskaKasaType.PRODAVNICA Then
            If ulazimo = True Then
                pnlOsnovni.Visible = False
                pnlRad.Dock = DockStyle.Fill
                pnlRad.Visible = True
                ' KeyPreview is turned off on the work panel, so the form no longer sees key
                ' presses before its controls do.
                Me.KeyPreview = False
            Else
                pnlRad.Visible = False
                pnlOsnovni.Visible = True
                pnlOsnovni.Dock = DockStyle.Fill
                ' KeyPreview is turned back on, and the waiter panel focused, only when the till
                ' uses cards and at least one waiter is logged in. Both conditions are always
                ' evaluated, since And does not short-circuit.
                If GetKasa.KoristeSeKartice = True And mColKonobari.Count > 0 Then
                    Me.KeyPreview = True
                    pnlKonobariLogovani.Focus()
                    pnlKonobariLogovani.Select()
                End If
            End If
        End If
        presretniEnterKartice = False
    End Sub

    ''' <summary>
    ''' Returns to the waiter panel unless PostaviPanelRad is in the middle of a switch.
    ''' </summary>
    Private Sub btnNazadKonobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNazadKonobar.Click
        If presretniEnterKartice = True Then
            Exit Sub
        End If

        PostaviPanelRad(False)

    End Sub

    ''' <summary>
    ''' Reads the local SQL settings from the current user's registry key into modConstants. Local
    ''' mode stays on only if the flag value is "true" in any letter case and the server, user and
    ''' password values all exist.
    ''' </summary>
    Private Sub CitanjeLokalnogSQLServera()

        Dim rk As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False)
        Dim obj As Object = Nothing
        ' A missing key leaves obj as Nothing, which turns local mode off. The later reads that
        ' use rk are then never reached, because they run only when local mode is on.
        If Not rk Is Nothing Then
            obj = rk.GetValue("ELPOSLokalni")
        End If

        If Not obj Is Nothing Then
            If obj.ToString.ToLower = "true" Then
                modConstants.POSKasaLokalniSQL = True
            Else
                modConstants.POSKasaLokalniSQL = False
            End If
        Else
            modConstants.POSKasaLokalniSQL = False
        End If

        If modConstants.POSKasaLokalniSQL = True Then
            obj = rk.GetValue("ELPOSSQL")
            If Not obj Is Nothing Then
                modConstants.POSKasa_SQLServer = obj.ToString
            Else
                ' A missing server, user or password value clears that setting and turns local
                ' mode off. The remaining values are still read, so one missing value does not
                ' stop the others from being loaded.
                modConstants.POSKasa_SQLServer = ""
                modConstants.POSKasaLokalniSQL = False
            End If

            obj = rk.GetValue("ELPOSUID")
            If Not obj Is Nothing Then
                modConstants.POSKasa_SQLUID = obj.ToString
            Else
                modConstants.POSKasa_SQLUID = ""
                modConstants.POSKasaLokalniSQL = False
            End If

            obj = rk.GetValue("ELPOSPWD")
            If Not obj Is Nothing Then
                modConstants.POSKasa_SQLLozinka = obj.ToString
            Else
                modConstants.POSKasa_SQLLozinka = ""
                modConstants.POSKasaLokalniSQL = False
            End If

            ' The TCP flag is optional: missing or anything other than "true" in any letter case
            ' means False, and local mode is left as it is.
            obj = rk.GetValue("ELPOSTCP")
            If Not obj Is Nothing Then
                If obj.ToString.ToLower = "true" Then
                    modConstants.POSKasa_TCP = True

                Else
                    modConstants.POSKasa_TCP = False
                End If
            Else
                modConstants.POSKasa_TCP = False
            End If

            ' A missing formula value gives an empty string and does not switch off local mode.
            obj = rk.GetValue("ELPOSFormula")
            If Not obj Is Nothing Then
                modConstants.POSKasa_FormulaFakture = obj.ToString

            Else
                modConstants.POSKasa_FormulaFakture = ""

            End If

        End If

        ' The key is closed only if it was opened; all values were read before this point.
        If Not rk Is Nothing Then

            rk.Close()

        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
