''' <summary>
''' Declares shared contracts: an interface with one email string, delegate signatures whose
''' parameters carry codes, names, amounts, dates, DataTables or DataRows, and enums that number
''' document kinds and warehouse kinds. A method binds to one of these delegates only if its
''' parameters match in count, order and type. Changing a signature here therefore breaks every
''' AddressOf or lambda bound to it. The two document-kind enums use the same member names with
''' unrelated numbers, so values must be mapped by name, not cast. Nothing here holds state or calls
''' anything.
''' </summary>
Public Interface EmailPolje
    ''' <summary>
    ''' The interface sets no format or null rule, so each implementer decides what an empty or
    ''' Nothing email means.
    ''' </summary>
    Property email As String

End Interface

''' <summary>
''' All four parameters are String, so swapping two arguments still compiles. Callers must keep the
''' order konto, kontoNaziv, kontoNaziv2, kontoTip.
''' </summary>
Public Delegate Sub SetKontoDelegat(ByVal konto As String, ByVal kontoNaziv As String, ByVal kontoNaziv2 As String, ByVal kontoTip As String)
Public Delegate Sub SetSitniDelegat(ByVal Sifra As String, ByVal Naziv As String)
''' <summary>
''' Same shape as SaveIntDelegat except that the key is a String. Pick the delegate that matches the
''' key's type.
''' </summary>
Public Delegate Sub GenericSaveDelegat(ByVal ID As String, ByVal isNew As Boolean)
Public Delegate Sub SaveIntDelegat(ByVal ID As Integer, ByVal isNew As Boolean)
''' <summary>
''' Unlike GenericSaveDelegat and SaveIntDelegat, isNew comes first here. Arguments are positional,
''' so code written for those two cannot be reused unchanged.
''' </summary>
Public Delegate Sub GenericSaveDelegate5(isNew As Boolean, ID As Integer, Dok As String, DatDok As Date, Napomena As String)
Public Delegate Sub Fefo3SaveDelegat(ByVal Sifra As String, ByVal BarKod As String, ByVal Lot As String, ByVal isNew As Boolean)
''' <summary>
''' The only delegate here that returns a value. If several targets are combined into one instance,
''' Invoke returns only the last target's Boolean.
''' </summary>
Public Delegate Function GetStavkaPostojiDelegate(ByVal Sifra As String, ByVal StaID As Integer) As Boolean
Public Delegate Sub RefreshDelegat()
''' <summary>
''' These string-count delegates say nothing about meaning. Par1 through Par4 get their meaning only
''' from the caller and receiver that agree on them.
''' </summary>
Public Delegate Sub SetJedanStringDelegat(ByVal Sifra As String)
Public Delegate Sub SetNapomeneDelegat(ByVal Napomena As String)
Public Delegate Sub SetDvaStringaDelegat(ByVal Sifra As String, ByVal Naziv As String)
Public Delegate Sub SetTriStringaDelegat(ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String)
Public Delegate Sub SetCetiriStringaDelegat(ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String)
Public Delegate Sub SetDvaStringaDecimalDelegat(ByVal str1 As String, ByVal str2 As String, ByVal Iznos As Decimal)
Public Delegate Sub SetTriStringaDecimalDelegat(ByVal str1 As String, ByVal str2 As String, ByVal str3 As String, ByVal Iznos As Decimal)
Public Delegate Sub SetTriStringaDvaDecimalaDelegat(ByVal str1 As String, ByVal str2 As String, ByVal str3 As String, ByVal Iznos As Decimal, ByVal Popust As Decimal)
Public Delegate Sub TriDecimalaIntegerDelegat(ByVal dec1 As Decimal, ByVal dec2 As Decimal, ByVal dec3 As Decimal, ByVal int1 As Integer)
''' <summary>
''' Vrsta is Int16, so a value above 32767 must be narrowed before it can be passed.
''' </summary>
Public Delegate Sub SetArtikalDelegat(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Int16)
Public Delegate Sub SetArtikalBarKodoviDelegat(ByVal kolekcija As colArtikalBarKodovi)

''' <summary>
''' Parameters written without ByVal, such as KatBr, are still passed ByVal, since that is the
''' default in VB.
''' </summary>
Public Delegate Sub SetArtikalPuniDelegat(ByVal Sifra As String, KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Int16, ByVal NazivZaLablu As String, ByVal LokacijaOpis As String)
''' <summary>
''' Kapacitet is Int16 and so holds at most 32767.
''' </summary>
Public Delegate Sub SetAmbalazaDelegat(ByVal Sifra As String, ByVal Naziv As String, ByVal Kapacitet As Int16, ByVal Cijena As Decimal)
Public Delegate Sub SetMaterijalDelegat(ByVal Sifra As String, ByVal Naziv As String, ByVal JM As String)
Public Delegate Sub SetMasineDelegat(ByVal Sifra As String, ByVal Naziv As String, ByVal JM As String, ByVal Cijena As Decimal)

Public Delegate Sub SetNormeDelegat(ByVal Sifra As String, ByVal Naziv As String, ByVal JM As String)
Public Delegate Sub SetGrupeDelegat(ByVal GrupaSifra As Guid)
''' <summary>
''' DatumDok and DatRodj are Strings, not Dates, so the signature enforces no date format.
''' </summary>
Public Delegate Sub PosjeteBrowseDelegat(ByVal Ime As String, ByVal Napomena As String, ByVal Adresa As String, ByVal Drzava As String, ByVal BrojDok As String, DatumDok As String, Spol As String, ByVal DatRodj As String, ByVal Mjesto As String)

Public Delegate Sub SetGrupeArtikalaDelegat(ByVal Sifra As String, ByVal Naziv As String)
Public Delegate Sub SetObrJedDelegat(ByVal obrJed As String, ByVal obrjedNaziv As String)

''' <summary>
''' ID_zbogReklamiranog is a Long, while most IDs in these delegates are Integer.
''' </summary>
Public Delegate Sub SetZingDelegat(ByVal placeniIznos As Decimal, ByVal QRcodeID_Racuna As String, ID_zbogReklamiranog As Long)
''' <summary>
''' The Image is a reference type, so caller and receiver hold the same object. Disposing it on one
''' side leaves the other with a disposed image.
''' </summary>
Public Delegate Sub SetCaptureDelegat(ByVal Slika As System.Drawing.Image)

Public Delegate Sub SetPartnerDelegat(ByVal PartnerSifra As String, ByVal partnerNaziv As String)
''' <summary>
''' Ten parameters, with several neighbouring Strings and Booleans. Swapping isPDVObveznik with
''' isDomaci, or porukaUpozorenja with TipPartnera, compiles silently.
''' </summary>
Public Delegate Sub SetPartnerPuniDelegat(ByVal PartnerSifra As String, ByVal partnerNaziv As String, knjigaKUF As Short, knjigaKIF As Short,
                                          isPDVObveznik As Boolean, isDomaci As Boolean, porukaUpozorenja As String, TipPartnera As String,
                                          isZabranjeneFakture As Boolean, DPO As Integer)
Public Delegate Sub SetGeolokacijaPartnera(ByVal lat As Double, ByVal lon As Double)
''' <summary>
''' DTStavki arrives by reference, so any rows the receiver changes are changed for the caller too.
''' </summary>
Public Delegate Sub SetPlacanjeVeciDelegat(ByVal KupacZaUcitatiUKlasu As String, ByVal nizNarudbi As String, ByVal narudzbeSuZaglavlja As Boolean, ByVal NacinPlacanjaID As Integer,
                                           ByVal TipNacinaPlacanja As Short, ByVal IznosUplate As Decimal, IznosRacuna As Decimal, ByVal DTStavki As DataTable, ByVal odgodjenoPlacanje As Boolean,
                                           POSSID As Integer, brojSobe_SamoZaPrint As String)
''' <summary>
''' Both DataTables are shared with the caller, not copied.
''' </summary>
Public Delegate Sub DvaDTZaPosDelegat(ByVal dtStavke As DataTable, ByVal dtNP As DataTable, ByVal uneseniVaucer As String)
Public Delegate Sub POSAdminLogonDelegat(ByVal logovaniUser As classUser, ByVal sMsg As String)
Public Delegate Sub SetCitaciDelegat(ByVal Model As Short, ByVal DTStavke As DataTable, ByVal noviDok As Boolean)

Public Delegate Sub SetBFDelegat(ByVal BF As Integer)
Public Delegate Sub SetBFUbaciDelegat(ByVal ZagID As Integer, ByVal BF As Integer)
Public Delegate Sub SetPrimalacOpisDelegat(ByVal PartnerSifra As String, ByVal primalacPuniOpis As String)
Public Delegate Sub SetDatumDelegat(ByVal datum As Date)
''' <summary>
''' str4 has no ByVal keyword but is passed ByVal all the same.
''' </summary>
Public Delegate Sub SetPumpeNaknadnoPrintanje(ByVal str1 As String, ByVal str2 As String, ByVal str3 As String, str4 As String, ByVal dBroj As Decimal)


Public Delegate Sub SetDecimalDelegat(ByVal decValue As Decimal)
''' <summary>
''' Twenty-two positional parameters, including long runs of String and Decimal. A transposed
''' argument compiles without error. SpediterPlaca is a Byte, so it holds only 0 to 255.
''' </summary>
Public Delegate Sub SetZavisniTrosakDelegat(ByVal isNew As Boolean, ByVal KZ_ID As Integer, ByVal zagID As Integer, ByVal troID As Integer, troNaziv As String, dobavljac As String, dobavljacNaziv As String, kontoDobavljaca As String, DOK As String, datDok As Date,
                                            ByVal PDVKnjiga As Short, ByVal KontoOsnovica As String, ByVal decOsnovica As Decimal, ByVal kontoPDV As String, ByVal decPDV As Decimal, ByVal decIznos As Decimal,
                                            ByVal VD As Short, ByVal tipZavisnogTroska As Short, ByVal decOsnovicaCarina As Decimal, ByVal kontoPDVKUF As String, ByVal kontoCarinaKUF As String, SpediterPlaca As Byte)
''' <summary>
''' The DataRow stays attached to its table, so edits through dR show in that table.
''' </summary>
Public Delegate Sub SetRadniNalogArtikalDelegat(ByVal dR As DataRow, ByVal iID As Integer, isNew As Boolean)
Public Delegate Sub StornoAvansneFaktureDelegat(ByVal klasaNoveFakture As classRMZag)
''' <summary>
''' Twelve parameters. Iznos, VezniID and the three Booleans are the only ones that are not String.
''' </summary>
Public Delegate Sub SetZatvaranjeRacunaDelegat(ByVal Partner As String, ByVal Konto As String, ByVal Iznos As Decimal, ByVal Dokument As String, ByVal ObrJed As String, ByVal isKupci As Boolean,
                                               ByVal VezniID As Integer, ByVal bKnjizi As Boolean, ByVal NapravljeniOpis As String, ByVal DoneseniDok As String, ByVal NovaStavka As Boolean, ByVal ProtuKonto As String)

Public Delegate Sub SetNovaKategorijaDelegat(ByVal novaKategorija As Guid)

Public Delegate Sub SetEventsDelegat(ByVal EventSifra As Integer)
Public Delegate Sub SetResourcesDelegat(IDSobe As Integer, Tip As String, Kat As String, SifraUsluge As String, Cijena As Decimal, DatumOD As Date, DatumDO As Date, Kol As Integer)
Public Delegate Sub SetOpisKnjizenjaDelegat(ByVal sifra As String, ByVal Opis As String)

Public Delegate Sub KnjizenjeDelegat(ByVal ProknjizenoDT As DataTable)
Public Delegate Sub ExcelDelegat(ByVal ProknjizenoDT As DataTable, ByVal Nacin As String)
Public Delegate Sub NalogDelegat(ByVal VN As String, ByVal Nalog As String, ByVal datNalog As Date)
Public Delegate Sub SyvozaDelegat(ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal DT As DataTable, ByVal myPath As String, ByVal myPosiljalac As String)
Public Delegate Sub PopulateGKDnevniDelegat(ByVal idStavke As Integer, ByVal VN_Nalog_Godina As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Godina As Integer)
''' <summary>
''' Both keys are Guids, so a caller holding integer IDs cannot use this delegate.
''' </summary>
Public Delegate Sub PopulateExOfficeDnevniDelegat(ByVal guidStavke As Guid, ByVal guidZaglavlje As Guid)
Public Delegate Sub PopulateSSDnevniDelegat(ByVal idStavke As Integer, ByVal VN_Nalog_Godina As String)
Public Delegate Sub PopulateRMDelegat(ByVal idZaglavlja As Integer)
Public Delegate Sub PopulatePlateStavkaDelegat(ByVal idStavke As Integer, ByVal rowStavke As DataRow)
Public Delegate Sub PravilaIzvodaDelegat(ByVal Datatabela As DataTable)
Public Delegate Sub PravilaIzvodaDelegat2(ByVal Datatabela As DataTable, ByVal RBR As Integer, ByVal RowHandle As Integer)
''' <summary>
''' StaID is an Integer here, as in GetStavkaPostojiDelegate, but a String in SSinvStaDelegate.
''' </summary>
Public Delegate Sub RokSingleDelegat(ByVal StaID As Integer, ByVal ROK As String)
Public Delegate Sub SSinvStaDelegate(ByVal StaID As String, ByVal Sifra As String, ByVal Naziv As String, ByVal StatusID As String, ByVal StatusName As String, ByVal Napomena As String,
                                     ByVal ObrJed As String, ByVal RashodID As String, ByVal RashodName As String, ByVal IsNew As Boolean)
''' <summary>
''' Eighteen parameters, mostly in pairs of a key and its display text (EV_RADNIKID with Radnik,
''' EV_VRSTARADAID with VrstaRada, EV_PROJAVIO with Prijavio). The receiver gets both, and nothing
''' checks that they agree.
''' </summary>
Public Delegate Sub EvidencijaDelegat(ByVal isNew As Boolean, ByVal EV_ID As Integer, ByVal EV_GODINA As Integer, ByVal EV_MJESEC As Integer, ByVal Mjesec As String, ByVal EV_DIO As Integer,
                                      ByVal EV_RADNIKID As String, ByVal Radnik As String, ByVal EV_VRSTARADAID As Integer, ByVal VrstaRada As String, ByVal EV_PROJAVIO As Guid, ByVal Prijavio As String,
                                      ByVal EV_VERIFICIRAO As Guid, ByVal Verificirao As String, ByVal EV_DATUM As Date, ByVal EV_NAPOMENA As String, ByVal Odjel As String, ByVal EV_SATI As Decimal)
Public Delegate Sub AutaZagDelegat(ByVal IsNew As Boolean, ByVal SEZ_ID As Integer, ByVal SEZ_BROJ As String, ByVal SEZ_DATUM As Date, ByVal SEZ_PARTNERID As String, ByVal KUPAC As String,
                                   ByVal AUTO As String, ByVal VOZAC As String, ByVal SERVISER As String)
Public Delegate Sub AutaStaDelegat(ByVal isNew As Boolean, ByVal SES_ID As Integer, ByVal SES_SIFRA As String, ByVal ART_NAZIV As String, ByVal ART_JM As String, ByVal SES_KOL As Decimal,
                                   ByVal SES_SERBR As String, ByVal VRSTASERVISA As String, ByVal SES_IZDATNICA As String)

''' <summary>
''' The numbers are not sequential, and their order differs from the member order. The trailing
''' comments give each member's text. Only the names line up with VrsteDokumenata, so a numeric cast
''' picks the wrong member: VrstaDokumentaRes.SitniInventar is 101, which cast to VrsteDokumenata
''' becomes Servisni_nalog.
''' </summary>
Public Enum VrstaDokumentaRes As Int16
    Ostalo = 1357 '"Ostalo"
    GlavnaKnjiga = 58 '"Glavna knjiga"
    RobnoMaterijalniDokumenti = 2229 '"Robnomaterijalni knjigovodstveni dokumenti"
    SitniInventar = 101 '"Sitni inventar"
    StalnaSredstva = 102 '"Stalna sredstva"
    UgovoriODjelu = 1842
    NarudzbePremaDobavljacima = 2715
    NarudzbeOdKupacaVel = 1071
    NarudzbeOdKupacaMal = 1070
    VeleprodajneFakture = 465 '"Veleprodajne fakture"
    MaloprodajneFakture = 468 '"Maloprodajne fakture"
    ProizvodneFakture = 1489 '"Proizvodne fakture"
    VeleprodajniPredracuni = 1463 '"Veleprodajni predračuni"
    MaloprodajniPredracuni = 1464 '"Maloprodajni predračuni"
    ProizvodniPredracuni = 1491 '"Proizvodni predračuni"
    VeleprodajnePrijenosnice = 1476 '"Veleprodajne prijenosnice"
    MaloprodajnePrijenosnice = 1477 '"Maloprodajne prijenosnice"
    ProizvodnePrijenosnice = 1478 '"Proizvodne prijenosnice"
    VeleprodajneKalkulacije = 464 '"Veleprodajne kalkulacije"
    MaloprodajneKalkulacije = 467 '"Maloprodajne kalkulacije"
    ProizvodneKalkulacije = 1211 '"Proizvodne kalkulacije"
    VeleprodajneRevalorizacije = 1319 '"Veleprodajne revalorizacije"
    MaloprodajneNivelacije = 1320 '"Maloprodajne nivelacije"
    ProizvodneRevalorizacije = 1321 '"Proizvodne revalorizacije"
    VeleprodajnaInventura = 1336 '"Veleprodajna inventura"
    MaloprodajnaInventura = 1337 '"Maloprodajna inventura"
    ProizvodnaInvetura = 1338 '"Proizvodna invetura"
    OstaliDokumentiVeleprodaje = 1358 '"Ostali dokumenti veleprodaje"
    OstaliDokumentiMaloprodaje = 1359 '"Ostali dokumenti maloprodaje"
    OstaliDokumentiProizvodnje = 1360 '"Ostali dokumenti proizvodnje"
    'BUILD
    RadniNalog = 381 '"Radni nalog"
    RadniNalogServisa = 1402 '"Radni nalog servisa"
    BuildPonude = 1417 '"Ponude"
    'aggregates
    PoslovniProstori = 2243 '"Poslovni prostori"
    UgovoriReal = 523 '"Ugovori realizacija"

End Enum


''' <summary>
''' In the warehouse-document rows, the tens digit names the document family and the units digit the
''' variant. For example, 21, 22 and 23 are the three fakture and 61, 62 and 63 the three
''' kalkulacije. The Veleprodajne, Maloprodajne and Proizvodne members end in 1, 2 and 3, matching
''' VrsteSkladista.
''' </summary>
Public Enum VrsteDokumenata As Int16
    Ostalo = 0
    GlavnaKnjiga = 1
    RobnoMaterijalniDokumenti = 2
    ''' <summary>
    ''' StalnaSredstva (5) comes before SitniInventar (6), the reverse of their order in
    ''' VrstaDokumentaRes (102 and 101).
    ''' </summary>
    StalnaSredstva = 5
    SitniInventar = 6
    UgovoriODjelu = 7
    NarudzbePremaDobavljacima = 11
    NarudzbeOdKupacaVel = 12
    NarudzbeOdKupacaMal = 13
    VeleprodajneFakture = 21
    MaloprodajneFakture = 22
    ProizvodneFakture = 23
    VeleprodajniPredracuni = 31
    MaloprodajniPredracuni = 32
    ProizvodniPredracuni = 33
    VeleprodajnePrijenosnice = 51
    MaloprodajnePrijenosnice = 52
    ProizvodnePrijenosnice = 53
    VeleprodajneKalkulacije = 61
    MaloprodajneKalkulacije = 62
    ProizvodneKalkulacije = 63
    VeleprodajneRevalorizacije = 71
    MaloprodajneNivelacije = 72
    ProizvodneRevalorizacije = 73
    VeleprodajnaInventura = 81
    MaloprodajnaInventura = 82
    ProizvodnaInvetura = 83
    OstaliDokumentiVeleprodaje = 91
    OstaliDokumentiMaloprodaje = 92
    OstaliDokumentiProizvodnje = 93
    'BUILD
    RadniNalog = 95
    RadniNalogServisa = 96
    BuildPonude = 97
    'aggregates
    PoslovniProstori = 98
    UgovoriReal = 99
    ''' <summary>
    ''' Kinds the screens name but no service number, literal or other enum gives: numbered
    ''' above the warehouse kinds so that no existing kind takes their branches.
    ''' </summary>
    Servisni_nalog = 101
    ''' <summary>
    ''' The same tens-family pattern continues: 10x for Servisni_nalog kinds, 11x for ponude and
    ''' narudzbe, 12x for otpremnici, 13x for predracuni and 14x for RadniNalogInterni kinds.
    ''' </summary>
    Servisni_nalog_u_popravku = 102
    Servisni_nalog_zatvoren = 103
    Ponude = 111
    Narudzbe = 112
    Narudzbe_zatvorene = 113
    Otpremnici = 121
    OtpremniciUsluga = 122
    OtpremniciMaloprodaja = 123
    Predracuni = 131
    RadniNalogInterni4 = 141
    RadniNalogInterniZavrseno = 142
    RadniNalogInterniZavrseno4 = 143
    ''' <summary>
    ''' The service reports UpitnaDatumiForm opens (its myPosiljalac): 1004 is its sender for the
    ''' service reports (the periodic, consumers', mileage and TUS reports it offers).
    ''' </summary>
    CarReportPeriodicni = 1004
    ''' <summary>
    ''' 1005 is not declared, so casting 1005 to this enum gives an unnamed value, and
    ''' Enum.IsDefined returns False for it.
    ''' </summary>
    CarReportKontrolni = 1006


End Enum

''' <summary>
''' The kinds of warehouse; 0 (SvaSkladista) stands for all of them, as ArtikliPoProizvodjacu
''' uses it.
''' </summary>
Public Enum VrsteSkladista As Byte
    SvaSkladista = 0
    ''' <summary>
    ''' These three values match the units digit of the Veleprodajne, Maloprodajne and Proizvodne
    ''' members of VrsteDokumenata.
    ''' </summary>
    VeleprodajnoSkladiste = 1
    MaloprodajnoSkladiste = 2
    ProizvodnoSkladiste = 3
End Enum
