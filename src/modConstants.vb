' Holds the program's process-wide state and fixed lookup data in one module. It keeps run-time
' fields that other code assigns and reads, connection values that are either constants or read
' once from the environment and config, label arrays and lists, value-type structures, and enums.
' The shared settings include the POS till, the fiscal printer, the online flags and the GL_
' switches. Friend members are shared by the whole assembly, so assigning a g-field changes it for
' every reader at once. Fields with initializers get their values in declaration order when the
' module is first used; the rest start at their type defaults.
#Region " modConstants "

''' <summary>
''' As a Module, every member is shared: one copy of each field exists per process and no instance
''' can be made. Friend members are usable anywhere in the assembly without a prefix, while the
''' Private arrays further down are visible only inside this module.
''' </summary>
Module modConstants

    ''' <summary>
    ''' The fields down to the POS block have no initializer, so they begin at type defaults until
    ''' some caller assigns them: Nothing for String and DataTable, 0 for the numeric types and
    ''' False for Boolean. Readers must therefore expect Nothing before the first assignment.
    ''' </summary>
    Friend gLanguage As String
    Friend gManager As Integer
    Friend gShowTodo As Boolean
    Friend gFirmaGUID As String
    Friend gDbName As String
    Friend gPort As Integer
    Friend gLogoLokalno As Boolean
    Friend gPOSPort As String
    Friend gYesNo As Short                                                  'akcije ostalo 
    Friend gStartUpSequence As Short                                        'da li ima vise mreza
    Friend gKoristeSeKarticeZaLogin As Boolean                              '***GLOBALNIJA***
    Friend gNaslovMainForme As String                                       '***GLOBALNIJA***
    Friend gMasinaGUID As String
    Friend gUserGodina As Short                                             'korisnikova godina poslovanja
    Friend gZ As Short                                                      'Zalihe
    Friend gK As Short                                                      'Kupci
    Friend gNC As Short                                                     'Dobavljaci 'nabavna cijena
    Friend gSkinIme As String
    Friend gIsSingleInst As Short                                           'Stavlja apstrakt GlavnaKnjiga.IsSingle Insatnce
    ''' <summary>
    ''' A reference field, so every reader sees the same DataTable instance once one is assigned;
    ''' rows added or removed through any reference are visible to all users of this field.
    ''' </summary>
    Friend gDTFikalni As DataTable                                          'da se cita i da je sakriveno. Do ponovnog startovanje forme(ucitavanja)
    Friend gTRINGSign As String
    Friend FiskOutG As String                                               'dio fisk konfiga
    Friend FiskInG As String                                                'dio fisk kon configa
    ''' <summary>
    ''' An enum field starts at 0, which in FiskalniPrinter is TRING, not NEPOSTOJECI (-1). Until it
    ''' is assigned, code that switches on it takes the TRING branch.
    ''' </summary>
    Friend FiskVrstaG As FiskalniPrinter                                    'ERP/KIMTEK/CONFIG
    Friend FiskIOSAG As String                                              'ERP IOS
    Friend FiskPeldetixModelG As String

    ''' <summary>
    ''' Starts as Nothing; like gDTFikalni it is shared by reference, so one assigned table serves
    ''' every caller.
    ''' </summary>
    Friend gDTPosKasa As DataTable                                          'dodatne opcije POS kase
    ''' <summary>
    ''' With no initializer the Boolean holds False until something assigns it, whatever default is
    ''' noted beside it; the same applies to POSKasaPuniEkran below.
    ''' </summary>
    Friend POSKasaOK As Boolean                                             'default True
    ''' <summary>
    ''' Defaults to 0, which is POSKasaLicenca.TRGOVACKA, not NEDEFINIRANA (-1). An unassigned field
    ''' is indistinguishable from an explicit TRGOVACKA.
    ''' </summary>
    Friend POSKasaVrsta As POSKasaLicenca                                   'vrsta POS kase -1=NEDEFINIRANA,0=trgovacka,1=restoran,2=apoteka,3=pump  stanica
    Friend POSKasaPuniEkran As Boolean                                      'default True
    Friend POSKasaPuneNarudzbe As Boolean                                   'default false
    Friend POSKasaBrzeNarudzbe As Boolean                                   'default false
    Friend gPOSSmjena As Integer
    Friend POSKasaLokalniSQL As Boolean                                     'MPVelika
    ''' <summary>
    ''' These three SQL fields start as Nothing; they are ordinary writable Strings, unlike the
    ''' ReadOnly gPWD below.
    ''' </summary>
    Friend POSKasa_SQLServer As String
    Friend POSKasa_SQLUID As String
    Friend POSKasa_SQLLozinka As String
    Friend POSKasa_TCP As Boolean                                           'da li se koristi TCPclient
    Friend POSKasa_FormulaFakture As String                                 'PutnaCestaFormule POS kase

    Friend gKasaPaljena As Boolean
    ''' <summary>
    ''' The auto-login and input fields start as String.Empty rather than Nothing, so calling String
    ''' members such as Length on them before any assignment does not throw.
    ''' </summary>
    Friend gAutoLoginKorisnik As String = ""                                'AutoLogin
    Friend gAutoLoginPassword As String = ""
    Friend gAutoLogin As Short = 0                                          'Da li vrati On. Onemogucava da se radi. Ovaj ne podrzava sql
    Friend gInputFormOdogovor As String = ""
    Friend gNumKonta As String = ""

    ''' <summary>
    ''' gOnlineOffLine and gOnlineOfflineClient start at 1, while gOnLineZLastKnownStatus starts at
    ''' -1, a value neither of the other two has at start-up.
    ''' </summary>
    Friend gOnlineOffLine As Short = 1
    Friend gOnlineOfflineClient As Short = 1
    Friend gOnLineZLastKnownStatus As Short = -1                                       'CrnaListaZ
    Friend gCloud As String = ""                                            'ciljna backend baza
    Friend gCloudOnline As Boolean = False                                  'da li sloga vec zapisana.
    ''' <summary>
    ''' Computed once at module initialization from the user's Documents folder. The result ends in
    ''' a backslash, so callers append a file name directly. Nothing here creates the folder.
    ''' </summary>
    Friend gMyDocFolder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\LineWin\"
    ''' <summary>
    ''' GetTempPath already ends with a directory separator, so plain concatenation gives a
    ''' subfolder of the temp directory that also ends in a backslash. As with the Documents path,
    ''' the folder is not created here.
    ''' </summary>
    Friend gTempFolder As String = System.IO.Path.GetTempPath & "LineWin\"
    ''' <summary>
    ''' Read from the appSettings section of the application configuration when the module
    ''' initializes. AppSettings returns Nothing when the key is absent, and later changes to the
    ''' config file are not picked up by this field.
    ''' </summary>
    Friend gZipPassword = System.Configuration.ConfigurationManager.AppSettings("ZipPassword")

#Region " Konstante "

    Friend Const gWorkingWidth = 40
    Friend Const gWorkingHeight = 100
    Friend Const gConnType = True
    Friend Const gSRV = "sqlserver.example"
    Friend Const gLogin = "sa"
    ''' <summary>
    ''' ReadOnly rather than Const because the value comes from a runtime call. The environment
    ''' variable is read once at module initialization, and If(...) substitutes String.Empty when it
    ''' is unset, so the field is never Nothing.
    ''' </summary>
    Friend ReadOnly gPWD As String = If(Environment.GetEnvironmentVariable("LINEWIN_SQL_PASSWORD"), String.Empty)
    Friend Const gSecur = False
    Friend Const gRegName = "LineWin"
    ''' <summary>
    ''' A registry subkey path with no hive prefix, so it has to be opened beneath a root key such
    ''' as Registry.CurrentUser or Registry.LocalMachine.
    ''' </summary>
    Friend Const gRegistryName = "Software\lorneTra\LineWin"
    Friend Const AUTH_USERNAME As String = "lornetra"
    ''' <summary>
    ''' Same pattern as gPWD: read once from the environment at initialization and replaced by
    ''' String.Empty when the variable is missing.
    ''' </summary>
    Friend ReadOnly AUTH_PASSWORD As String = If(Environment.GetEnvironmentVariable("LINEWIN_AUTH_PASSWORD"), String.Empty)
    Friend Const Firma4B As String = "4b21cb55e8c3488c8fe8cce76fc15e93"
    ''' <summary>
    ''' Both base addresses end with a slash. Appending a relative path, or combining with New
    ''' Uri(base, relative), therefore keeps the last path segment instead of replacing it.
    ''' </summary>
    Friend Const gDokumentacijaURI As String = "http://docs.vendor.example/" 'LW 1.0.6
    Friend Const gCloudManagementURI As String = "https://www.vendor.example/ba/" 'LW 1.0.6

#End Region 'Kocne Konstante

#Region "Poziv funkcije iz ProgresBara "

    ''' <summary>
    ''' Starts False and, being a plain shared field, keeps whatever value the last writer set for
    ''' the rest of the process.
    ''' </summary>
    Friend gCIJENENISUOSVJEZENE As Boolean = False

#End Region

#Region " Konstante za Fiksne cijene "

    ''' <summary>
    ''' A value type: assigning it or passing it ByVal copies every field, so changing a copy leaves
    ''' the original untouched. A fresh instance has Nothing in its strings and 0 in its Decimal and
    ''' Integer fields. NadjenPoBarKodu starts False and RokTrajanja starts at Date.MinValue.
    ''' </summary>
    Structure ArtikalStruktura
        Public Sifra As String
        Public Naziv As String
        Public Vrsta As String
        Public KatBr As String
        Public BarKodPronadjeni As String
        ''' <summary>
        ''' False in a new instance, so a struct filled without a barcode lookup reads as not found
        ''' by barcode.
        ''' </summary>
        Public NadjenPoBarKodu As Boolean
        Public NazivZaLablu As String
        Public JM As String
        Public Pakovanje As Decimal
        Public LokacijaOpis As String
        Public Multiplikator As Decimal
        Public PopustBarKoda As Decimal
        Public GrupaID As Integer
        Public GrupaNaziv As String
        Public MinimalnaMarza As Decimal
        Public Zapremina As Decimal
        Public MasaBruto As Decimal
        Public Masa As Decimal
        Public CarinskaTarifa As String
        Public Trosarina As Decimal
        Public NC As Decimal
        Public VPC As Decimal
        Public MPC As Decimal
        Public Tarifa As String
        Public PorezPos As String
        Public Marka As String
        Public Rang As String
        Public Brend As String
        Public Proizvodjac As String
        Public PopustOpis As String
        Public PopustRacunica As String
        Public PopustPos As Decimal
        Public POS_PLUKase As Integer
        Public Garancija As String
        Public DodatniOpisStavke As String
        Public FiksnaCijena As Decimal
        Public UdioZavoda As Decimal
        ''' <summary>
        ''' Date is a value type, so this field can never be Nothing; an unset value shows as
        ''' Date.MinValue instead.
        ''' </summary>
        Public RokTrajanja As Date
        Public DaniTrajanja As Integer
    End Structure

#End Region  'Kraj Konstante Za Fiksne cijene

#Region " Fiksne Konstante "

#Region " Virman "

    ''' <summary>
    ''' The zing fields start as empty strings, False and 0 rather than Nothing, so they can be read
    ''' and compared before anything assigns them.
    ''' </summary>
    Friend zingSERVER As String = ""
    Friend zingPIN As String = ""
    Friend zingUserName As String = ""
    Friend zingRadiPoPOSQR As Boolean = False
    Friend zingLoginVecImamToken As String = ""
    Friend zingIDNacinaPlacanjaDaNeTrazim As Integer = 0
    Friend zingTipNacinaPlacanjaDaNeTrazim As Integer = 0

#End Region

#Region " TabCO "
    'Prod https://eol-api.tabco.ba/api/v1/Authenticate/Login
    'Test https://demo-api.tabco.ba/api/v1/Authenticate/Login
    Friend tabCOImamToken As String = ""
    ''' <summary>
    ''' Starts at the production host named in the first comment line above, with a trailing slash
    ''' so relative API paths can be appended. The second comment line names the alternative test
    ''' host.
    ''' </summary>
    Friend tabCOServer As String = "https://eol-api.tabco.ba/"

#End Region

#Region " ApiRS "
    'ovo je dio Get request-a
    Friend apiRSToken As String = ""

#End Region

    ''' <summary>
    ''' The D suffix makes this a Decimal constant, so arithmetic with other Decimal values stays in
    ''' Decimal without Double rounding.
    ''' </summary>
    Friend Const KOEFREPORTS As Decimal = 3.937D

    ''' <summary>
    ''' A field rather than a Const because VB cannot declare Guid constants. It is writable, so
    ''' comparisons against it hold only while nothing reassigns it.
    ''' </summary>
    Friend GUIDPRAZAN As Guid = Guid.Empty
    ''' <summary>
    ''' The short array below repeats the first four entries of this one in the same order, so
    ''' indexes 0 to 3 name the same type in both. The last two labels exist only in this longer
    ''' array.
    ''' </summary>
    Friend nizTipovaZaPlate As String() = New String() {"Rad", "Nefinansijski", "Bolovanje", "Porodiljsko/BolovanjePreko", "Minuli Rad", "Stimulacija"}
    Friend nizTipovaZaPlateKratki As String() = New String() {"Rad", "Nefinansijski", "Bolovanje", "Porodiljsko/BolovanjePreko"}

    ''' <summary>
    ''' Nineteen labels whose number prefix is always the index plus one. For example, index 0
    ''' starts with "1-" and index 18 with "19-", so a selected index converts to the prefix number
    ''' by adding one.
    ''' </summary>
    Friend nizVrstaIsplata As String() = New String() {"1-Isplata samo plaće", "2-plaća, koristi i ostale isplate na koje se plaćaju porezi i doprinosi", "3-naknada za trudnička bolovanja koje isplaćuje poslodavac", "4-naknada za trudničko bolovanje koju isplaćuju Centri za soc. rad", "5-naknada za bolovanje preko 42 dana koje isplaćuje poslodavac", "6-naknada za bolovanje preko 42 dana koju isplaćuju Zavodi", "7-isplata plaće i drugih ličnih primanja invalidnim licima", "8-Isplata doprinosa za detaširane zaposlenike", "9-istovremeno isplate 1 i 3 ili 2 i 3", "10-istovremeno isplate 1 i 5 ili 2 i 5", "11-uplata doprinosa Fed. zavodu PIO za radnike iz Brčko distrikta", "12-uplata doprinosa za radnike iz FBiH koji rade u RS", "13-uplata doprinosa za radnike iz FBiH koji rade u Brčko distriktu", "14-istovremeno isplate 1 i 8 ili 2 i 8", "15-isplata plaće, koristi i ostalih isplata po članu 27.stav5. Zakona", "16-isplata plaće, obračun i uplata doprinosa (konsolidacija)", "17-isplata plaće, obračun i uplata doprinosa (sportski kolektivi)", "18-isplata plaća, obračun i uplata doprinosa (rudnici, tektil, kožna..)", "19-isplata plaća za izaslane zaposlenike"}
    ''' <summary>
    ''' Twenty-one consecutive years in ascending order, so the entry at index i equals the first
    ''' entry plus i. The range is fixed here and does not move with the current date.
    ''' </summary>
    Friend nizGodina As Int32() = New Int32() {2010, 2011, 2012, 2013, 2014, 2015, 2016, 2017, 2018, 2019, 2020, 2021, 2022, 2023, 2024, 2025, 2026, 2027, 2028, 2029, 2030}

#Region " NizSkinova 2019 "

    ''' <summary>
    ''' Forty-two skin names kept as exact text, including case and spacing. Array order is the only
    ''' ordering they carry, so anything that binds or matches them uses these strings verbatim.
    ''' </summary>
    Friend nizSkinova2019 As String() = New String() { _
    "Basic", _
    "The Bezier", _
    "Office 2019 Colorful", _
    "Office 2019 Black", _
    "DevExpress Style", _
    "DevExpress Dark Style", _
    "Office 2016 Colorful", _
    "Office 2016 Black", _
    "Office 2016 Dark", _
    "Office 2013 White", _
    "Office 2013 Dark Gray", _
    "Office 2013 Light Gray", _
    "Office 2010 Blue", _
    "Office 2010 Silver", _
    "Visual Studio 2013 Dark", _
    "Seven Classic", _
    "Visual Studio 2010", _
    "Black", _
    "Blue", _
    "Caramel", _
    "Coffee", _
    "Dark Side", _
    "Darkroom", _
    "Foggy", _
    "Glass Oceans", _
    "High Contrast", _
    "iMaginary", _
    "Lilian", _
    "Liquid Sky", _
    "London Liquid Sky", _
    "Metropolis", _
    "Metropolis Dark", _
    "Money Twins", _
    "Office 2007 Black", _
    " Office 2007 Green", _
    "Office 2007 Pink", _
    "Seven", _
    "Sharp", _
    "Sharp Plus", _
    "Stardust", _
    "Springtime", _
    "The Asphalt World"}

#End Region

    ''' <summary>
    ''' Eleven labels whose numeric prefix equals their index, from "0." to "10.", so an index taken
    ''' from a picker is also the prefix number. The array is Private and reaches other code only
    ''' through ListDPDVKIF.
    ''' </summary>
    Private nizDPDVKIF As String() = New String() {"0. Nije u D-PDV prijavi", _
                                                   "1. Promet dobara koji ne podliježu oporezivanju u BiH", _
                                                   "2. Isporuke izvršene EUFOR-u", _
                                                   "3. Isporuke oslobođene od plaćanja PDV (IPA Fondovi)", _
                                                   "4. Izvršene usluge povezane s uvozom dobara-oslobođene plaćanja PDV", _
                                                   "5. Prenos cjelokupne imovine", _
                                                   "6. Promet nepokretne imovine koji se odnosi na prvi prenos prava svojine", _
                                                   "7. PDV obračunat na pružene usluge od strane lica koji nemaju sjedište u BiH", _
                                                   "8. PDV vraćen kupcima (obrazac PDV-SL-2)", _
                                                   "9. Izdate KO kojima se odobravaju kupci u zemlji", _
                                                   "10. Obračunati, a neuplaćeni PDV po fakturama kooperanata iz posebne šeme"}
    ''' <summary>
    ''' Ten labels with prefixes 0 to 9, each equal to its index. This list stops at 9 while the KIF
    ''' list runs to 10, so the two do not share one index range.
    ''' </summary>
    Private nizDPDVKUF As String() = New String() {"0. Nije u D-PDV prijavi", _
                                                   "1. Nabavka cjelokupne ili dijela imovine po članu 7", _
                                                   "2. Nabavka nepokretne imovine sa pravom odbitka PDV", _
                                                   "3. Nabavka opreme sa pravom na odbitak PDV u BiH", _
                                                   "4. Nabavka opreme sa pravom na odbitak PDV-uvoz", _
                                                   "5. Iznos proporcionalnog odbitka u skladu sa ćlanom 37", _
                                                   "6. Vrijednost usluga primljenih od lica sa sjedištem u inostranstvu", _
                                                   "7. PDV koji kooperant odbija po posebnoj šemi", _
                                                   "8. Primljene KO kojima je dato odobrenje od domaćih dobavljača", _
                                                   "9. Ispravka odbitka ulaznog PDV"}

    ''' <summary>
    ''' These lines must stay below the two arrays, because module fields initialize in declaration
    ''' order. Moved above them, the List constructor would receive Nothing and the module's
    ''' initialization would fail. The constructor copies the elements, so adding or removing list
    ''' items never alters the arrays.
    ''' </summary>
    Friend ListDPDVKIF As New List(Of String)(nizDPDVKIF)
    Friend ListDPDVKUF As New List(Of String)(nizDPDVKUF)

#End Region 'Kraj Fiksne Konstante

#Region " Fiksne varijable "

    ''' <summary>
    ''' Short flags holding 0 or 1 here. Most start at 0, but CALU and the four POS flags start at
    ''' 1, so those read as set until something assigns them otherwise.
    ''' </summary>
    Friend GL_CRNALISTA As Short = 0
    Friend GL_FIN As Short = 0
    Friend GL_ROBNO As Short = 0
    Friend GL_PRO As Short = 0
    Friend GL_CALU As Short = 1
    Friend GL_POS As Short = 1
    Friend GL_POS_APOTEKA As Short = 1
    Friend GL_POS_RESTORAN As Short = 1
    Friend GL_POS_PUMPA As Short = 1
    Friend GL_HOTEL As Short = 0
    Friend GL_REAL As Short = 0
    Friend GL_SERVISI As Short = 0
    Friend GL_BUILD As Short = 0
    Friend GL_WEBSHOP As Short = 0
    Friend GL_ELI As Short = 0
    Friend GL_EMI As Short = 0
    Friend GL_OLAP As Short = 0
    Friend GL_VRSTAFIRME As Short = 0  'citanje iz ugovora i firma properties]
    ''' <summary>
    ''' Starts as String.Empty rather than Nothing, unlike the uninitialized string fields near the
    ''' top of the module.
    ''' </summary>
    Friend GL_URI As String = String.Empty
    Friend GL_MALL As Short = 0

    Friend GL_MODUL1 As Short = 0
    Friend GL_MODUL2 As Short = 0
    Friend GL_MODUL3 As Short = 0
    Friend GL_MODUL4 As Short = 0
    Friend GL_MODUL5 As Short = 0
    ''' <summary>
    ''' The only Integer in this group; it starts at 10, whereas the GL_MODUL fields around it start
    ''' at 0.
    ''' </summary>
    Friend GL_DISKKVOTA As Integer = 10
    Friend GL_PSIFRA As String = ""
#End Region

#Region " Fiksne Uvozne/Izvozne varijable "

    ''' <summary>
    ''' Five names (VrstaPoziva_Default, Standard, Standalone, Nista and NemaPoziva) are aliases of
    ''' BezOznake and all equal 0. A Select Case or equality test cannot tell them apart, and
    ''' ToString on 0 may return any one of the six names.
    ''' </summary>
    Enum VrstaPozivaEnum
        BezOznake = 0
        Sifra = 1
        Naziv = 2
        KatBr = 3
        ''' <summary>
        ''' Values 1 to 5 are distinct, so each of Sifra, Naziv, KatBr, BarKod and Zamjenski can be
        ''' told apart by value.
        ''' </summary>
        BarKod = 4
        Zamjenski = 5
        VrstaPoziva_Default = BezOznake
        Standard = BezOznake
        Standalone = BezOznake
        Nista = BezOznake
        NemaPoziva = BezOznake
        ''' <summary>
        ''' Prikaz and AzuriranjeCjenovnika jump to 10 and 11, leaving 6 to 9 unused, so they never
        ''' collide with the values 1 to 5 above.
        ''' </summary>
        Prikaz = 10
        AzuriranjeCjenovnika = 11
    End Enum

#End Region 'Kraj Fiksne Uvozne/Izvozne varijable

#Region " CRM struktura  KONTAKT "

    ''' <summary>
    ''' A value type like ArtikalStruktura, so a copy taken from a collection or parameter must be
    ''' written back for a change to stick. A new instance has aktivnaKartica False and both Short
    ''' fields at 0.
    ''' </summary>
    Structure KontaktStruktura
        Public kontaktID As Integer
        Public ime As String
        Public prezime As String
        Public brojKartice As String
        Public kodKartice As String
        Public grupaKartice As Short
        Public vrstaBodoviPopust As Short
        Public aktivnaKartica As Boolean
    End Structure

#End Region 'Kraj CRM Struktura

#Region " Fiksne varijable za Hotel "

    ''' <summary>
    ''' Hotel values, including start and end, are held as strings that begin empty; any numeric or
    ''' date use needs a conversion by the reader.
    ''' </summary>
    Friend gHotel_ObjekatID As String = ""
    Friend gHotel_SkladisteID As String = ""
    Friend gHotel_Start As String = ""
    Friend gHotel_End As String = ""
    Friend gHotel_ObjekatNaziv As String = ""
    Friend gHotel_BezZurnal As Short = 0
    Friend gHotel_SkladisteMiniID As String = ""

#End Region 'Kraj Fiksne varijable za Hotel

#Region "Servisi vozila"
    ''' <summary>
    ''' Starts at 1 rather than 0, so an unassigned reader gets the first object id, not an empty
    ''' one.
    ''' </summary>
    Friend gServisiVozilaObjekatID As Integer = 1
#End Region

#Region " Fiksne varijable za Dokumentaciju "

    ''' <summary>
    ''' Values encode the chapter path. A top chapter has two digits (10 to 25), and each level
    ''' below appends two digits to its parent: GlavnaKnjiga 11, GlavnaKnjiga_UnosPodataka 1101, its
    ''' _Novi 110101, then _Novi_Novi 11010101. For these entries, integer division by 100 gives the
    ''' parent's value. The largest value is 11050604, which fits the enum's default Integer type.
    ''' </summary>
    Friend Enum PoglavljeHelpa
        Sistem = 10
        Sistem_PromjenaFirme = 1001
        Sistem_MojaFirma = 1002
        Sistem_Jezik = 1003
        Sistem_LicnePostavke = 1004
        Sistem_AdminManager = 1005
        Sistem_BackUp = 1006
        Sistem_Dogadjaji = 1007
        Sistem_Izlaz = 1008

        ''' <summary>
        ''' GlavnaKnjiga_UnosPodataka_Novi_Novi \ 100 = 110101, which is
        ''' GlavnaKnjiga_UnosPodataka_Novi. The four-level names all follow this rule.
        ''' </summary>
        GlavnaKnjiga = 11
        GlavnaKnjiga_UnosPodataka = 1101
        GlavnaKnjiga_UnosPodataka_Novi = 110101
        GlavnaKnjiga_UnosPodataka_Novi_Novi = 11010101
        GlavnaKnjiga_UnosPodataka_Novi_NastavakKnjizenja = 11010102
        GlavnaKnjiga_UnosPodataka_Novi_Blagajna = 11010103
        GlavnaKnjiga_UnosPodataka_Novi_ShemaKnjizenja = 11010104

        GlavnaKnjiga_UnosPodataka_Knjizenje = 110102

        GlavnaKnjiga_UnosPodataka_Servisi = 110103
        GlavnaKnjiga_UnosPodataka_Servisi_ShemeKnjizenja = 11010301
        GlavnaKnjiga_UnosPodataka_Servisi_ZakljucnaKnjizenja = 11010302
        GlavnaKnjiga_UnosPodataka_Servisi_Preknjizavanje = 11010303
        GlavnaKnjiga_UnosPodataka_Servisi_ImportIzvodaBanaka = 11010304
        GlavnaKnjiga_UnosPodataka_Servisi_ImportIzvodaBanakaPravila = 11010305

        GlavnaKnjiga_Kupci = 1102
        GlavnaKnjiga_Kupci_BrzaKartica = 110201
        GlavnaKnjiga_Kupci_Promet = 110202
        GlavnaKnjiga_Kupci_SaldokontiKupaca = 110203
        ''' <summary>
        ''' Declaration order differs from value order here, since 110206 comes before 110204 and
        ''' 110205. Each member's number is fixed by its literal, not by its place in the list.
        ''' </summary>
        GlavnaKnjiga_Kupci_ObracunskeJedinice = 110206
        GlavnaKnjiga_Kupci_DospjelaPotrazivanja = 110204
        GlavnaKnjiga_Kupci_ZatvaranjeRacunaKupaca = 110205

        GlavnaKnjiga_Dobavljaci = 1103
        GlavnaKnjiga_Dobavljaci_BrzaKartica = 110301
        GlavnaKnjiga_Dobavljaci_Promet = 110302
        GlavnaKnjiga_Dobavljaci_SaldokontiDobavljaca = 110303
        GlavnaKnjiga_Dobavljaci_ObracunskeJedinice = 110306
        GlavnaKnjiga_Dobavljaci_DospjeleObaveze = 110304
        GlavnaKnjiga_Dobavljaci_ZatvaranjeRacunaDobavljaca = 110305

        GlavnaKnjiga_Ostali = 1104
        GlavnaKnjiga_Ostali_BrzaKartica = 110401
        GlavnaKnjiga_Ostali_Promet = 110402
        GlavnaKnjiga_Ostali_SaldokontiOstali = 110403
        GlavnaKnjiga_Ostali_ObracunskeJedinice = 110404

        GlavnaKnjiga_Izvjestaji = 1105
        GlavnaKnjiga_Izvjestaji_KarticaKonta = 110501
        GlavnaKnjiga_Izvjestaji_PrometKonta = 110502
        GlavnaKnjiga_Izvjestaji_KarticeKonta = 110503
        GlavnaKnjiga_Izvjestaji_KarticeDetaljiKnjizenja = 110507
        GlavnaKnjiga_Izvjestaji_BrutoBilans = 110504
        GlavnaKnjiga_Izvjestaji_Nalozi = 110505
        GlavnaKnjiga_Izvjestaji_OstaliIzvjestaji = 110506
        GlavnaKnjiga_Izvjestaji_OstaliIzvjestaji_PartneriKonto = 11050601
        GlavnaKnjiga_Izvjestaji_OstaliIzvjestaji_KreatorIzvjestaja = 11050602
        GlavnaKnjiga_Izvjestaji_OstaliIzvjestaji_PocetnoStanje = 11050603
        GlavnaKnjiga_Izvjestaji_OstaliIzvjestaji_ObracunskeJedinice = 11050604

        GlavnaKnjiga_KUF = 1106
        GlavnaKnjiga_KIF = 1107
        GlavnaKnjiga_PDV = 1108

        GlavnaKnjiga_OstaliDokumenti = 1109
        GlavnaKnjiga_OstaliDokumenti_Kompenzacija = 110901
        GlavnaKnjiga_OstaliDokumenti_Cesija = 110902

        GlavnaKnjiga_GodisnjiObrasci = 1110
        GlavnaKnjiga_Statistika = 1111
        GlavnaKnjiga_ObrtnickoPoslovanje = 1112
        GlavnaKnjiga_PovratNaloga = 1113

        ''' <summary>
        ''' A top chapter numbered 24, declared after 11 and before 12. The chapter numbers, not
        ''' their order in the enum, carry the meaning.
        ''' </summary>
        FaktureUsluga = 24
        FaktureUsluga_FaktureUsluga = 2401
        FaktureUsluga_PredracuniUsluga = 2402
        FaktureUsluga_Cjenovnik = 2403
        FaktureUsluga_Tarife = 2404
        FaktureUsluga_Napomene = 2405
        FaktureUsluga_NaciniPlacanja = 2406
        FaktureUsluga_Izvjestaji = 2407
        FaktureUsluga_Izvjestaji_PrometFaktura = 240701
        FaktureUsluga_PovratNaloga = 2408
        FaktureUsluga_UlazneFakture = 2409
        FaktureUsluga_UFPovratNaloga = 2410

        Veleprodaja = 12
        Veleprodaja_Fakture = 1201
        Veleprodaja_Predracuni = 1202
        Veleprodaja_Kalkulacije = 1203
        Veleprodaja_DefiniranjeSkladista = 1204
        Veleprodaja_Cjenovnik = 1205
        Veleprodaja_Inventura = 1206
        Veleprodaja_Prijenosnice = 1207
        Veleprodaja_OstaliDokumenti = 1208
        Veleprodaja_Servisi = 1216
        Veleprodaja_PomocniDokumenti = 1217
        Veleprodaja_NarudzbeKupaca = 1209
        Veleprodaja_NarudzbeDobavljacima = 1210
        Veleprodaja_ArtikalInfo = 1211
        Veleprodaja_ProdajaArtikla = 1212

        Veleprodaja_Izvjestaji = 1213
        Veleprodaja_Izvjestaji_KarticaArtiklaDetalji = 121310
        Veleprodaja_Izvjestaji_KarticaArtikla = 121301
        Veleprodaja_Izvjestaji_KarticeRobe = 121315
        Veleprodaja_Izvjestaji_KarticeArtikalaiUsluga = 121311
        Veleprodaja_Izvjestaji_PrometArtikala = 121312
        Veleprodaja_Izvjestaji_LagerLista = 121302
        Veleprodaja_Izvjestaji_NaloziKnjizenja = 121303
        Veleprodaja_Izvjestaji_MinimumiMaksimum = 121304
        Veleprodaja_Izvjestaji_PrometFaktura = 121305
        Veleprodaja_Izvjestaji_PrometKalkulacija = 121306
        Veleprodaja_Izvjestaji_PrometPredracuna = 121316
        Veleprodaja_Izvjestaji_UlaziPoDobavljacima = 121317
        Veleprodaja_Izvjestaji_ProdajaPoKupcima = 121318
        Veleprodaja_Izvjestaji_NarucenoIsporuceno = 121307
        Veleprodaja_Izvjestaji_Ugovori = 121319
        Veleprodaja_Izvjestaji_FaktureZbirno = 121313
        Veleprodaja_Izvjestaji_FakturePoNacinuPlacanja = 121314
        Veleprodaja_Izvjestaji_NormativIzlaz = 121320
        Veleprodaja_Izvjestaji_Realizacija = 121321
        Veleprodaja_Izvjestaji_StareZalihe = 121322
        Veleprodaja_Izvjestaji_FZOBiH = 121323
        Veleprodaja_Izvjestaji_PivotNaciniPlacanja = 121324
        Veleprodaja_Izvjestaji_Kalo = 121325
        Veleprodaja_Izvjestaji_RokTrajanja = 121326
        Veleprodaja_Izvjestaji_ObrazacIKUL = 121327
        Veleprodaja_Izvjestaji_TKV = 121308
        Veleprodaja_Izvjestaji_TKU = 121309

        Veleprodaja_Statistika = 1214
        Veleprodaja_PovratNaloga = 1215

        Maloprodaja = 13
        Maloprodaja_POSKasa = 1301
        Maloprodaja_Fakture = 1302
        Maloprodaja_Predracuni = 1303
        Maloprodaja_Kalkulacije = 1304
        Maloprodaja_DefiniranjeProdavnica = 1305
        Maloprodaja_Cjenovnik = 1306
        Maloprodaja_Nivelacija = 1307
        Maloprodaja_Inventura = 1308
        Maloprodaja_Prijenosnice = 1309
        Maloprodaja_OstaliDokumenti = 1310
        Maloprodaja_Servisi = 1318
        Maloprodaja_PomocniDokumenti = 1320
        Maloprodaja_PeriodicneInventure = 1319
        Maloprodaja_NarudzbeKupaca = 1311
        Maloprodaja_NarudzbeDobavljacima = 1312
        Maloprodaja_ArtikalInfo = 1313
        Maloprodaja_ProdajaArtikla = 1314

        ''' <summary>
        ''' Mirrors the Veleprodaja report list, but the suffixes are not aligned. Realizacija is
        ''' 121321 there and 131522 here because PrometSmjene takes 16. A Maloprodaja value
        ''' therefore cannot be derived from its Veleprodaja counterpart by swapping the 12 for 13.
        ''' </summary>
        Maloprodaja_Izvjestaji = 1315
        Maloprodaja_Izvjestaji_KarticaArtiklaDetalji = 131510
        Maloprodaja_Izvjestaji_KarticaArtikla = 131501
        Maloprodaja_Izvjestaji_KarticeRobe = 131515
        Maloprodaja_Izvjestaji_KarticeArtikalaiUsluga = 131511
        Maloprodaja_Izvjestaji_PrometArtikala = 131512
        Maloprodaja_Izvjestaji_PrometSmjene = 131516
        Maloprodaja_Izvjestaji_LagerLista = 131502
        Maloprodaja_Izvjestaji_NaloziKnjizenja = 131503
        Maloprodaja_Izvjestaji_MinimumiMaksimum = 131504
        Maloprodaja_Izvjestaji_PrometFaktura = 131505
        Maloprodaja_Izvjestaji_PrometKalkulacija = 131506
        Maloprodaja_Izvjestaji_PrometPredracuna = 131517
        Maloprodaja_Izvjestaji_UlaziPoDobavljacima = 131518
        Maloprodaja_Izvjestaji_ProdajaPoKupcima = 131519
        Maloprodaja_Izvjestaji_NarucenoIsporuceno = 131507
        Maloprodaja_Izvjestaji_Ugovori = 131520
        Maloprodaja_Izvjestaji_FaktureZbirno = 131513
        Maloprodaja_Izvjestaji_FakturePoNacinuPlacanja = 131514
        Maloprodaja_Izvjestaji_NormativIzlaz = 131521
        Maloprodaja_Izvjestaji_Realizacija = 131522
        Maloprodaja_Izvjestaji_StareZalihe = 131523
        Maloprodaja_Izvjestaji_FZOBiH = 131524
        Maloprodaja_Izvjestaji_PivotNaciniPlacanja = 131525
        Maloprodaja_Izvjestaji_Kalo = 131526
        Maloprodaja_Izvjestaji_RokTrajanja = 131527
        Maloprodaja_Izvjestaji_ObrazacIKUL = 131528
        ''' <summary>
        ''' TKM sits at suffix 08, where Veleprodaja has TKV, so the shared suffix carries a
        ''' different name in each chapter.
        ''' </summary>
        Maloprodaja_Izvjestaji_TKM = 131508
        Maloprodaja_Izvjestaji_TKU = 131509

        Maloprodaja_Statistika = 1316
        Maloprodaja_PovratNaloga = 1317

        Proizvodnja = 14
        Proizvodnja_Fakture = 1401
        Proizvodnja_Predracuni = 1402
        Proizvodnja_Kalkulacije = 1403
        Proizvodnja_DefiniranjeSkladista = 1404
        Proizvodnja_Cjenovnik = 1405
        Proizvodnja_Inventura = 1406
        Proizvodnja_Prijenosnice = 1407
        Proizvodnja_OstaliDokumenti = 1408
        Proizvodnja_RadniNalozi = 1409
        Proizvodnja_KnjigaNormativa = 1410
        Proizvodnja_Servisi = 1419
        Proizvodnja_PomocniDokumenti = 1418
        Proizvodnja_NarudzbeKupaca = 1411
        Proizvodnja_NarudzbeDobavljacima = 1412
        Proizvodnja_ArtikalInfo = 1413
        Proizvodnja_ProdajaArtikla = 1414

        Proizvodnja_Izvjestaji = 1415
        ''' <summary>
        ''' From here the Proizvodnja report entries mix six-digit values such as 141501 with
        ''' seven-digit ones that append three digits (1415011 is 1415 followed by 011). Dividing a
        ''' seven-digit value by 100 gives 14150, not the parent 1415.
        ''' </summary>
        Proizvodnja_Izvjestaji_KarticaArtiklaDetalji = 1415011
        Proizvodnja_Izvjestaji_KarticaArtikla = 141501
        Proizvodnja_Izvjestaji_KarticeRobe = 1415018
        Proizvodnja_Izvjestaji_KarticeMaterijalaiUsluga = 1415012
        Proizvodnja_Izvjestaji_PrometArtikala = 1415013
        Proizvodnja_Izvjestaji_LagerLista = 141502
        Proizvodnja_Izvjestaji_NaloziKnjizenja = 141503
        Proizvodnja_Izvjestaji_MinimumiMaksimum = 141504
        Proizvodnja_Izvjestaji_StanjeMaterijala = 1415014
        Proizvodnja_Izvjestaji_PrometFaktura = 141505
        Proizvodnja_Izvjestaji_PrometKalkulacija = 141507
        Proizvodnja_Izvjestaji_Predracuna = 1415019
        Proizvodnja_Izvjestaji_UlaziPoDobavljacima = 1415020
        Proizvodnja_Izvjestaji_ProdajaPoKupcima = 1415021
        Proizvodnja_Izvjestaji_NarucenoIsporuceno = 141508
        Proizvodnja_Izvjestaji_Ugovori = 1415022
        Proizvodnja_Izvjestaji_FaktureZbirno = 1415015
        Proizvodnja_Izvjestaji_FakturePoNacinuPlacanja = 1415016
        Proizvodnja_Izvjestaji_NormativiIzlaz = 1415023
        Proizvodnja_Izvjestaji_ProizvedeniArtikli = 1415017
        Proizvodnja_Izvjestaji_Realizacija = 1415024
        Proizvodnja_Izvjestaji_StareZalihe = 1415025
        Proizvodnja_Izvjestaji_FZOBiH = 1415026
        Proizvodnja_Izvjestaji_PivotNaciniPlacanja = 1415027
        Proizvodnja_Izvjestaji_Kalo = 1415028
        Proizvodnja_Izvjestaji_RokTrajanja = 1415029
        Proizvodnja_Izvjestaji_TKV = 141509
        Proizvodnja_Izvjestaji_TKU = 141510

        Proizvodnja_Statistika = 1416
        Proizvodnja_PovratNaloga = 1417

        StalnaSredstva = 15
        StalnaSredstva_UnosPodataka = 1501
        StalnaSredstva_UnosPodataka_Servisi = 150101
        ''' <summary>
        ''' Amortizacija and Rashod have six-digit values, like Servisi itself. By value they are
        ''' siblings of Servisi under StalnaSredstva_UnosPodataka (1501), not its children.
        ''' </summary>
        StalnaSredstva_UnosPodataka_Servisi_Amortizacija = 150102
        StalnaSredstva_UnosPodataka_Servisi_Rashod = 150103
        StalnaSredstva_UnosPodataka_Knjizenje = 150104
        StalnaSredstva_SifrarnikStalnih = 1502
        StalnaSredstva_ReversStalnih = 1512
        StalnaSredstva_NomenklaturneGrupe = 1503
        StalnaSredstva_BrzaKartica = 1505
        StalnaSredstva_Kartice = 1506
        StalnaSredstva_Nalozi = 1507
        StalnaSredstva_PlociceStalnih = 1508
        StalnaSredstva_PopisiStalnih = 1509
        StalnaSredstva_Rekapitulacija = 1510
        StalnaSredstva_PocetnoStanje = 1513
        StalnaSredstva_PovratNaloga = 1511
        StalnaSredstva_SitniInventar = 1504

        Place = 16
        Place_ObracunPlaca = 1601
        Place_ObracunPlaca_Servisi = 160101

        Place_Izvjestaji = 1602
        Place_Izvjestaji_Export = 160201
        Place_Izvjestaji_GodisnjiObrasci = 160202
        Place_Izvjestaji_Statistika = 160203
        Place_Sifrarnici = 1603
        Place_OsnovicePlace = 160301
        Place_DodaciNaPlacu = 160302
        Place_Krediti = 160303
        Place_Zaposleni = 160304
        ''' <summary>
        ''' Place_UgovoriODjelu is 1605, and its two entries below extend it to 160501 and 160502,
        ''' so the two-digit rule holds for this branch.
        ''' </summary>
        Place_UgovoriODjelu = 1605
        Place_Ugovori_UgovorioDjelu = 160501
        Place_Ugovori_GodisnjiObrasci = 160502

        Place_Izvjestaji_Evidencija = 160204

        Sifrarnici = 17
        Sifrarnici_KontniPlan = 1701
        Sifrarnici_Partneri = 1702
        Sifrarnici_ObracunskeJedinice = 1703
        Sifrarnici_VrsteNaloga = 1704
        Sifrarnici_OpisiKnjizenja = 1705
        Sifrarnici_OpcineDrzave = 1706
        Sifrarnici_KursnaLista = 1707
        Sifrarnici_Budzet = 1719
        Sifrarnici_ArtikliIUsluge = 1708
        Sifrarnici_GrupeArtikala = 1709
        Sifrarnici_Tarife = 1710
        Sifrarnici_NaciniPlacanja = 1711
        Sifrarnici_Napomene = 1712
        Sifrarnici_PolitikeKupci = 1713
        Sifrarnici_PolitikeDobavljaci = 1714
        Sifrarnici_InternePolitike = 1717
        Sifrarnici_ZavisniTroskovi = 1715
        Sifrarnici_CarinskeTarife = 1716
        Sifrarnici_Artikli_FZO = 1718

        Alati = 18
        Alati_Virmani = 1801
        Alati_Obrazac1450 = 1812
        Alati_CirkularnaPisma = 1813

        Alati_PutniNalozi = 1802
        Alati_PutniVozila = 1803
        Alati_PutniTeretna = 1804
        Alati_PutniIno = 1805
        Alati_AutomatskoFakturisanje = 1806
        Alati_DocumentManager = 1807
        Alati_CjenovniciDobavljaca = 1816
        Alati_PomocneEvidencije = 1815
        Alati_Isporuka = 1817
        Alati_Rascjepi = 1818
        ''' <summary>
        ''' The Kontrole names have three parts, yet their values are four digits (1824 to 1826), so
        ''' by number they sit directly under Alati.
        ''' </summary>
        Alati_Kontrole_KontroleNC = 1824
        Alati_Kontrole_KontroleUplate = 1825
        Alati_Kontrole_KontroleKnjizenje = 1826
        Alati_UgovoriKupci = 1819
        Alati_UgovoriDobavljaci = 1820
        Alati_UprocjecenjeNC = 1821
        Alati_FiskalnePostavke = 1814
        Alati_OProgramu = 1811
        Alati_Pomoc = 1810
        Alati_ResetProzora = 1808
        Alati_ZadrugeUlaz = 1822
        Alati_ZadrugeIzlaz = 1823
        Alati_Podsjetnik = 1809

        Web = 19

        Hotel = 20

        Nekretnine = 21

        Graditeljstvo = 22

        ServisiVozila = 23
        ServisiVozila_VPNalozi = 2301
        ServisiVozila_MPNalozi = 2302
        ServisiVozila_Vozila = 2303
        ServisiVozila_MarkeVozila = 2304
        ServisiVozila_VrsteVozila = 2305
        ServisiVozila_OblikKaroserije = 2306
        ServisiVozila_Norme = 2307
        ServisiVozila_Postavke = 2308
        ServisiVozila_Izvjestaji = 2309

        ''' <summary>
        ''' The highest top chapter, 25. Its two entries extend it to 2501 and 2502.
        ''' </summary>
        Administracija = 25
        Administracija_RegistracijaNaeLineCloud = 2501
        Administracija_AdministracijaFirme = 2502

    End Enum 'Kraj Enum Poglavlje Dokumentacije

#End Region  'Kraj Fiksne varijable za Dokumentaciju

#Region " Fiksni Struktura Kupac/Primalac "

    ''' <summary>
    ''' Declared Public inside a module that has no access modifier and is therefore Friend, so the
    ''' structure is still usable only within this assembly. As a value type, a new instance has
    ''' Nothing strings and 0 in DPOKupac and DrzavaKupac.
    ''' </summary>
    Public Structure KupacPrimalacStrukturaPOS
        Public Kupac As String
        Public NazivKupca As String
        Public KnjigaKIFKupac As String
        Public KupacUpozorenje As String
        Public DPOKupac As Short
        Public ObrJedPartner As String
        Public DrzavaKupac As Integer
        Public KontoPar As String
        Public Primalac As String
        Public PrimalacOpis As String
        Public JIB As String
        Public PIB As String
        Public ZIP As String
        Public Grad As String
        Public Adresa As String
        Public TipPartnera As String
        Public PravnoFizicko As String
    End Structure
#End Region

#Region "Fiksni Enumi Za Samo Citanje"

#Region " KarticePosiljalac "
    ''' <summary>
    ''' Contiguous values 0 to 7 with no aliases, so each name maps to exactly one number and back.
    ''' </summary>
    Enum KarticePosiljalac As Short
        KarticaKonta = 0
        KarticaKupca = 1
        KarticaDobavljaca = 2
        KarticaOstali = 3
        KarticaStalnihSredstava = 4
        KarticaPartnerKonto = 5
        KarticaUsluge = 6
        KupDob = 7
    End Enum  'KarticePosiljalac 

#End Region 'Kraj KarticePosiljalac

#Region " Pravo Korisnika "
    ''' <summary>
    ''' Seven distinct values, 0 to 6, plus seven alias names that reuse them. Because aliases share
    ''' values, Select Case cannot separate Dodavanje or Upisivanje from Novi (2). A numeric test
    ''' such as &gt;= Novi_Izmjena (3) also passes Novi_Brisanje (4) and Novi_Izmjena_Brisanje (5).
    ''' </summary>
    Enum PravaKorisnika As Short
        BezPrava = 0
        SamoCitanje = 1
        Novi = 2
        Novi_Izmjena = 3
        Novi_Brisanje = 4
        Novi_Izmjena_Brisanje = 5
        Nema_pravo_pregleda = BezPrava
        Pravo_pregleda = SamoCitanje
        Pravo_registracije_bez_mogucnosti_ispravke = Novi
        Dodavanje = Novi
        Upisivanje = Novi
        ''' <summary>
        ''' Brisanje equals Novi_Brisanje (4), not a delete-only value, so it carries Novi's rank in
        ''' any numeric comparison.
        ''' </summary>
        Brisanje = Novi_Brisanje
        ''' <summary>
        ''' PristupSvimBazama equals Novi_Izmjena_Brisanje (5); the two are the same value under
        ''' different names.
        ''' </summary>
        PristupSvimBazama = Novi_Izmjena_Brisanje
        ''' <summary>
        ''' The only member above 5 and not an alias, so it compares greater than every combination
        ''' of the rights above.
        ''' </summary>
        Pravo_datum_dokumenta_PP_PR_otpremnica_RN = 6
    End Enum

    ''' <summary>
    ''' Servisi kalkulacija: vrijednosti su slucajevi KalkulacijeForm.Servisi (lokacije i rokovi tamo
    ''' nemaju slucaj).
    ''' </summary>
    Enum Servisi As Short
        ''' <summary>
        ''' Declaration order differs from value order. The values used are 1 to 6, 10, 11, 13 and
        ''' 15, so 7 to 9, 12 and 14 have no name.
        ''' </summary>
        SerialeDok = 2
        KopiranjeDok = 1
        Serijski = 6
        LokacijeDok = 3
        Lokacije = 4
        Rokovi = 5
        RokoviDok = 15
        SpajanjeKalkulacija = 10
        GenerisanjeNaimenovanja = 11
        GenerisanjeSkarta = 13
    End Enum

    ''' <summary>
    ''' There is no member for 0, so an unassigned field or variable of this type holds 0, which has
    ''' no name; ToString then returns "0".
    ''' </summary>
    Enum OperationRightsEnum As Short
        Read = 1
        ReadUpdate = 2
        ReadUpdateInsert = 3
    End Enum

    ''' <summary>
    ''' Only the value 1 is named, so a default of this type (0) matches no member.
    ''' </summary>
    Enum VrstePrikazaEnum As Short
        AzuriranjeZaglavlja = 1
    End Enum

    ''' <summary>
    ''' The only member is 0, which is also the default, so an unassigned value already reads as
    ''' PRODAVNICA.
    ''' </summary>
    Enum RestoranskaKasaType As Short
        PRODAVNICA = 0
    End Enum

    ''' <summary>
    ''' Vrsta tablice konta koju PartneriForm prikazuje.
    ''' </summary>
    Enum tablicaKonta
        ''' <summary>
        ''' Underlying Integer, not Short like its neighbours, and 0 is unnamed, so an unassigned
        ''' value matches no member.
        ''' </summary>
        Partneri = 1
    End Enum
#End Region

#Region " NaciniProdaje "
    ''' <summary>
    ''' Values 0, 1, 2 and 10; Promo is set apart at 10, so 3 to 9 have no name.
    ''' </summary>
    Enum NaciniProdajeEnum As Short
        Normalna = 0
        NaAkciji = 1
        SaPopustom = 2
        Promo = 10
    End Enum 'NaciniProdaje 
#End Region

#Region " Parametri firme "

    ''' <summary>
    ''' No member has an explicit value, so the numbers run from 0 in declaration order:
    ''' BrutoBilans_Napomena is 0 and IOS_Napomena is 1. Inserting or reordering a member shifts the
    ''' number of every member after it; appending at the end keeps existing numbers. ToString
    ''' returns the member name.
    ''' </summary>
    Enum FirmaSettingsEnum
        BrutoBilans_Napomena
        'Robno
        IOS_Napomena
        CD_

        ''' <summary>
        ''' KnjizenjeKalkulacijaPrijedlog follows CD_ (2), so it is 3. The blank lines and comments
        ''' in between add nothing to the count.
        ''' </summary>
        KnjizenjeKalkulacijaPrijedlog
        PrometPrethodnogPerioda
        'Tagg roba kalmulacija koja ulazi u maloprodaja/veleprodaja pomaze u maloprodaji
        KalkMPSvi
        KalkMPOsnovica

        LabeleUpitnaTipProizvoda
        LabeleUpitnaTipLabele

        ''' <summary>
        ''' The five MySQL members take 9 to 13: MySQLServer is 9 and MySQLDatabase 13.
        ''' </summary>
        MySQLServer
        MySQLPort
        MySQLUserName
        MySQLPassword
        MySQLDatabase

        ImportNaloga

        ''' <summary>
        ''' The four OLAP members take 15 to 18, after ImportNaloga at 14.
        ''' </summary>
        OLAP_SQLServer
        OLAP_UID
        OLAP_PASS
        OLAP_DATABASE

        ImportIzvoda_Index

        PrintFaktura_SmallFont

        ''' <summary>
        ''' The nine label members in this group take 21 to 29; ZebraBC, spelled differently from
        ''' its neighbours, is 27.
        ''' </summary>
        ZerbaMarginaLR
        ZerbaMarginaTB
        ZerbaWH
        ZerbaSF
        ZerbaHTML
        ZerbaHTML2
        ZebraBC
        ZerbaZPL
        ZerbaBCLokacija

        DinersVrsta

        ''' <summary>
        ''' The A4 group takes 31 to 38 and the Anka group after it takes 39 to 46.
        ''' </summary>
        A4MarginaLR
        A4MarginaTB
        A4WH
        A4SF
        A4HTML
        A4BC
        A4HW
        A4BCLokacija

        AnkaMarginaLR
        AnkaMarginaTB
        AnkaWH
        AnkaSF
        AnkaHTML
        AnkaBC
        AnkaZPL
        AnkaBCLokacija

        '*** Syvoza ****
        SyvozaPathKUF
        ''' <summary>
        ''' The three Syvoza members take 47 to 49, counting SyvozaPathKUF on the comment line above
        ''' as 47.
        ''' </summary>
        SyvozaPathKIF
        SyvozaFormatSloga

        'Virmani

        VirmaniZDRZbirno

        ' Knjigovodstvo ***************
        EKUFKIF_RBR
        'End Knjigovodstvo ***********

        'VrsteNaloga - Saldo PDVa
        SaldoPDV_VN
        ''' <summary>
        ''' The SaldoPDV group takes 52 to 56, with SaldoPDV_VN above counted as 52.
        ''' </summary>
        SaldoPDV_Ulazni
        SaldoPDV_Izlazni
        SaldoPDV_Razlike
        SaldoPDV_Potrazuje

        ''' <summary>
        ''' Declared after the SaldoPDV group, so it is 57, far from ImportIzvoda_Index at 19.
        ''' </summary>
        ImportIzvoda_Tip

        'SMTP

        SMTPHost
        ''' <summary>
        ''' SMTPHost is 58, and SMTPFrom, the last member, is 62, giving 63 members in all.
        ''' </summary>
        SMTPPort
        SMTPUserName
        SMTPPassword
        SMTPFrom

    End Enum

#End Region

#Region " Fiskalni printer "
    ''' <summary>
    ''' NEPOSTOJECI (-1) sits outside the contiguous range 0 to 9. A field of this type still
    ''' defaults to 0 (TRING) unless it is set to NEPOSTOJECI explicitly.
    ''' </summary>
    Enum FiskalniPrinter As Short
        NEPOSTOJECI = -1
        TRING = 0
        PELDETIXTremol = 1
        NSC = 2
        ERP = 3
        FISLINK = 4
        FLINK = 5
        HCP = 6
        DOS = 7
        CONFIG = 8
        RSAPI = 9
    End Enum
#End Region

#Region " POSKasaLicenca "
    ''' <summary>
    ''' Values run contiguously from -1 to 4. NOVATRGOVACKA is 4, a value distinct from TRGOVACKA
    ''' (0).
    ''' </summary>
    Enum POSKasaLicenca As Short
        NEDEFINIRANA = -1
        TRGOVACKA = 0
        RESTORAN = 1
        APOTEKA = 2
        PUMPE = 3
        NOVATRGOVACKA = 4
    End Enum
#End Region  'Kraj Fiksni struktura Enumi za Samo Citanje

#End Region 'Fiksni Enumi Za Samo Citanje

#Region " ERROR codes "
    'example -2147203048, was handled by resource.
    Friend Const ERR_BAD_TRUST As Long = -2147203052
    ''' <summary>
    ''' Declared Long, while the ERR_ group below has no As clause. An Integer error number compared
    ''' with these widens to Long, so negative values still compare equal.
    ''' </summary>
    Friend Const ERR_BAD_LOGIN As Long = -2147203048
    ''' <summary>
    ''' A small positive code, unlike the large negative ones around it, so it cannot be confused
    ''' with them in a single comparison.
    ''' </summary>
    Friend Const ERR_NONEXIST_SERVER As Integer = 5

    'but in visual studio there are some problems
    'hex 2020132800 return just integer -2147203048 in VisualBasic, 
    'so checking for version mismatch on server, attach database, etc. have to
    ' be done in int  -2147220982
    Friend Const ERR_VER = -2147220982
    ''' <summary>
    ''' These three constants step by one, from -2147220979 to -2147220977. The two values between
    ''' ERR_VER and ERR_UNKNOWN_SQL have no name.
    ''' </summary>
    Friend Const ERR_UNKNOWN_SQL = -2147220979
    Friend Const ERR_SQL_UNREACH = -2147220978
    Friend Const ERR_INCORECT_DATABASE_NAME = -2147220977

#End Region

#Region " Valute "

    ''' <summary>
    ''' A String constant of thirteen '1' characters. Any comparison against it is a text
    ''' comparison, so spacing or padding in the compared value decides whether it matches.
    ''' </summary>
    Friend Const KupacJIBSveJedinice As String = "1111111111111"

    Friend Const BASEPREFIX As String = "LORNETRA"
    ''' <summary>
    ''' A two-character string, not a number, so it concatenates as text rather than adding.
    ''' </summary>
    Friend Const JEDNACONST As String = "00"

#End Region

#Region "Opis Knjizenja je statusna Knjizenje"
    ''' <summary>
    ''' Byte constants, so assigning them to a Short or Integer variable widens without a conversion
    ''' call.
    ''' </summary>
    Friend Const PROKNJIZENO As Byte = 1
    Friend Const NEPROKNJIZENO As Byte = 0
#End Region

#Region "Sve verzije: Verziranje aplikacije"
    ''' <summary>
    ''' Equals the name that DataRowState.Detached gives from ToString, so it matches a row's
    ''' RowState converted to text.
    ''' </summary>
    Friend Const ROW_DETACHED As String = "Detached"
    ''' <summary>
    ''' All four version parts are 0 here, and being Const they are compiled into each place that
    ''' uses them.
    ''' </summary>
    Friend Const LINEWEBMAJOR As Int16 = 0
    Friend Const LINEWEBMINOR As Int16 = 0
    Friend Const LINESHOPMAJOR As Int16 = 0
    Friend Const LINESHOPMINOR As Int16 = 0
    ''' <summary>
    ''' ADO.NET CommandTimeout counts seconds, so 1200 allows a command 20 minutes before it times
    ''' out.
    ''' </summary>
    Friend Const COMMANDTIMEOUT As Integer = 1200 'subConnection.sqlConnDataRecord.CommandTimeout
    Friend Const VIRMANID As Integer = 3
    Friend Const GOTOVINAID As Integer = 1
#End Region

#Region " Car Percentage "
    ''' <summary>
    ''' Starts as String.Empty rather than Nothing, so String members can be called on it before
    ''' anything assigns it.
    ''' </summary>
    Friend gAutoFirma As String = String.Empty
#End Region

End Module 'Kraj modConstants

#End Region
