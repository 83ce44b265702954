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

''' <summary>
''' Popratni dokumenti inventure: slucajevi InventuraForm.PrintajPopratneDokumente (0 lista, 4
''' popunjena lista, 1/2 razlike, 3 labele, 11 zapisnik, 101/102 tabele).
''' </summary>
Public Enum RM_Dokumenti_INV
    InventurListaSaKolicinama = 0
    ViskoviIManjkovi = 1
    ViskoviIManjkoviMinimizirano = 2
    Deklaracije = 3
    InventurListaSaKolicinamaPopunjeno = 4
    NivelacijaPoInventuri = 11
    ViskoviIManjkoviPopunjeno = 101
    ViskoviIManjkoviBarKod = 102
End Enum

Public Enum VrsteSkladistaID
    Veleprodajno = 1
    Maloprodajno = 2
    Proizvodno = 3
End Enum

''' <summary>
''' Nivoi prava na dokumentu, rastuci: dodavanje, izmjena, ogranicenje knjizenja.
''' </summary>
Public Enum PravaPristupa As Short
    Dodavanje = 2
    Izmjena = 3
    OgranicenjeKnjizenja = 4
End Enum

Public Enum OsobaPravo As Short
    Pravo_READ_ONLY = 1
End Enum

Public Enum PristupNivo As Short
    Pravo_Readonly = 1
End Enum

Public Enum ProfitRestrictionLevel As Short
    No = 0
End Enum

Public Enum PumpeSoftverEnum As Short
    DeltaPetrol = 1
    Caljkusic = 2
End Enum

Public Enum enumTipStatistikeGlobal As Short
    Kadrovska = 1
    Osnovice = 2
    Dodaci = 3
    Obustave = 4
End Enum

''' <summary>
''' Popratni dokumenti reversa: slucajevi ReversiForm.PrintajPopratneDokumente.
''' </summary>
Public Enum PopratniDokument
    Reklamaciono = 0
    DOA = 1
    DAP = 2
    TransportniNalog = 3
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
    Radnici = 2
End Enum

''' <summary>
''' Stanje panela GKKUFKIFForm.LockPanel: 0 otkljucava tablicu.
''' </summary>
Public Enum EditLock
    LOCK_NG = 0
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

' The journal view (myPRIKAZ 0, "Dnevnik"), the one where OstaliForm's documents are entered; a year/month view is 1.
Public Enum myPRIKAZTypes
    S01_PrikazBezStavki = 0
End Enum
