' Enumi koje datoteke programa koriste, a nijedna ih ne deklarise.

''' <summary>
''' Status rada sa serverom, isto znacenje kao gOnlineOffLine (1 = OnLine, 0 = OffLine).
''' </summary>
Public Enum OnlineOffLine As Short
    OffLine = 0
    OnLine = 1
End Enum

''' <summary>
''' Odgovor ShowYesNo u gYesNo (1 = Da, 0 = Ne).
''' </summary>
Public Enum ENUM_YES_NO As Short
    NO = 0
    YES = 1
End Enum

''' <summary>
''' Ikona dokumenta u DOCFLAG koloni (iste vrijednosti koje InventuraForm upisuje).
''' </summary>
Public Enum DOCFLAGS As Short
    EMPTY = 0
    EXCEL = 2
    IMAGE = 3
    PDF = 4
    OTHER = 5
    WORD = 6
    ZIP = 7
End Enum

Public Enum RM_Dokumenti_INV
    InventurListaSaKolicinama = 1
    InventurListaSaKolicinamaPopunjeno = 2
    ViskoviIManjkovi = 3
    ViskoviIManjkoviMinimizirano = 4
    ViskoviIManjkoviPopunjeno = 5
    ViskoviIManjkoviBarKod = 6
    NivelacijaPoInventuri = 7
    Deklaracije = 8
End Enum

Public Enum VrsteSkladistaID
    Veleprodajno = 1
    Maloprodajno = 2
    Proizvodno = 3
End Enum

''' <summary>
''' Nivoi prava na dokumentu, rastuci: pregled, dodavanje, izmjena, ogranicenje knjizenja.
''' </summary>
Public Enum PravaPristupa As Short
    BezPrava = 0
    Pregled = 1
    Dodavanje = 2
    Izmjena = 3
    OgranicenjeKnjizenja = 4
End Enum

Public Enum OsobaPravo As Short
    Pravo_NONE = 0
    Pravo_READ_ONLY = 1
End Enum

Public Enum PristupNivo As Short
    Pravo_Nema = 0
    Pravo_Readonly = 1
End Enum

Public Enum ProfitRestrictionLevel As Short
    No = 0
    Yes = 1
End Enum

Public Enum PumpeSoftverEnum As Short
    Nema = 0
    DeltaPetrol = 1
    Caljkusic = 2
End Enum

Public Enum enumTipStatistikeGlobal As Short
    Kadrovska = 1
    Osnovice = 2
    Dodaci = 3
    Obustave = 4
End Enum

Public Enum PopratniDokument
    Reklamaciono = 1
    DOA = 2
    DAP = 3
    TransportniNalog = 4
End Enum

Public Enum ServisiEnum
    SpajanjeKalkulacija = 1
    GenerisanjeNaimenovanja = 2
    GenerisanjeSkarta = 3
End Enum

Public Enum StatusDataAccessEnum As Short
    Dnevnik_0 = 0
    GodinaIzBRD_1 = 1
    Arhiva_2 = 2
End Enum

Public Enum Datamodul
    Nula = 0
End Enum

Public Enum PozivEnum
    Standard = 0
    Forma = 1
End Enum

Public Enum RadnaZonaProizvoda As Short
    Arhiva = 0
End Enum

Public Enum GL_PRO_Values As Short
    Basic_Minimal_0 = 0
End Enum

Public Enum EnumPartnerSpisak
    SpisakPartnera = 1
End Enum

Public Enum stavkaMeniToPartnerEnum
    Svi = 1
End Enum

Public Enum PartneriFormMode
    Partneri = 1
    Radnici = 2
End Enum

Public Enum EditLock
    UNLOCK = 0
    LOCK_NG = 1
End Enum

''' <summary>
''' Vrsta (modul) dokumenta u upravljanju dokumentima: kodovi koje classDocumentManager.Browse
''' pretvara u folder.
''' </summary>
Public Enum DOCPARENT As Short
    Firma = 0
    GlavnaKnjiga = 1
    KUF = GlavnaKnjiga
    KIF = GlavnaKnjiga
    RobnoMaterijalno = 2
    StalnaSredstva = 5
    Ugovori = 7
    Tenderi = 99
    Artikli = 100
    Partneri = 200
    Skladista = 300
    Temp = 400
End Enum

Public Enum myPRIKAZTypes
    S00_Standard = 0
    S01_PrikazBezStavki = 1
End Enum
