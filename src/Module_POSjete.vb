''' <summary>
''' Numbers how a visit screen is called and each visit line's status, plus StatModul's module
''' codes, which have gaps between values.
''' </summary>
Public Module modPosjete
    Public Enum PosjetaVrstaPoziva As Int16
        Rezervacija = 0
        ''' <summary>
        ''' NoviEdit shares 0 with Rezervacija, so the two compare equal.
        ''' </summary>
        NoviEdit = 0
        WalkIn = 2
        View = 3
    End Enum

    Public Enum PosjetaStatusStavke As Int16
        Rezervacija = 0
        RezervacijaConf = 1
        CheckIn = 2
        CheckOut = 3
        Posted = 4
        Canceled = 9
    End Enum
End Module

Public Enum StatModul As Int16
    GlavnaKnjiga = 0
    Kadrovska = 2
    Osnovice = 4
    Obustave = 6
    Dodaci = 8
    RobnoMaterijalno = 10
    RobnoMaterijalno_Local = 11
    Pivot_NacinPlacanja = 20
    UgovoriODjelu = 30
    Hotel = 40
End Enum
