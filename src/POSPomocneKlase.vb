' What the till forms hand to a background thread: the report kind or the partner and article of
' one request, and the class that runs it (classPumpePOS, classPOSKasa), which calls the form back.

''' <summary>The kind of a shift cut (0, 1 with the pump totals).</summary>
Friend Class HelpTotal
    Friend Vrsta As Short
End Class

''' <summary>Reads the pump totals for a shift cut.</summary>
Friend Class HelpTotalTemp
    Friend Total As HelpTotal
    Friend Pumpe As classPumpePOS

    Friend Sub Pokreni()
        Pumpe.OsvjeziTotale(Total.Vrsta)
    End Sub
End Class

''' <summary>The kind of a daily report (0, 2 with the pump totals).</summary>
Friend Class HelpDnevnik
    Friend Vrsta As Short
End Class

''' <summary>Reads the pump totals for a daily report.</summary>
Friend Class HelpDnevnikTemp
    Friend Dnevnik As HelpDnevnik
    Friend Pumpe As classPumpePOS

    Friend Sub Pokreni()
        Pumpe.OsvjeziTotale(Dnevnik.Vrsta)
    End Sub
End Class

''' <summary>
''' A partner's debt limit as POSForm passes it: the partner (KonsignatorID), the limit
''' (IdArtikla), the kind of debt (NazivPartnera) and the day the limit holds from.
''' </summary>
Friend Class ParametriKonsignatora
    Friend KonsignatorID As String
    Friend IdArtikla As Decimal
    Friend NazivPartnera As Short
    Friend MaxDugVrijediOd As Date
End Class

''' <summary>Computes what is left of a partner's debt limit today (POSForm).</summary>
Friend Class BTPokreniThreadDUG
    Friend PartnerDugPar As ParametriKonsignatora
    Friend kPosKasa As classPOSKasa

    Friend Sub PokreniThreadDug()
        kPosKasa.MaksimalniDugPartneraAsync(PartnerDugPar.KonsignatorID, PartnerDugPar.IdArtikla, PartnerDugPar.NazivPartnera, Now, PartnerDugPar.MaxDugVrijediOd)
    End Sub
End Class

''' <summary>The article whose available stock the till shows.</summary>
Friend Class ParametriArtikla
    Friend sArtikalSifra As String
End Class

''' <summary>Reads an article's available stock in the till's shop (POSForm).</summary>
Friend Class BTPokreniThreadRAS
    Friend ARTPar As ParametriArtikla
    Friend kPosKasa As classPOSKasa

    Friend Sub PokreniThreadRAS()
        kPosKasa.RaspolozivostArtiklaAsync(ARTPar.sArtikalSifra, GetKasa.Skladiste)
    End Sub
End Class

''' <summary>A partner's debt limit as FaktureForm passes it.</summary>
Friend Class PartnerMaxDug
    Friend Partner As String
    Friend MaxDug As Decimal
    Friend MaxDugVrstaRacuna As Short
    Friend MaxDugOd As Date
End Class

''' <summary>Computes what is left of a partner's debt limit today (FaktureForm).</summary>
Friend Class threadParam
    Friend dugPartnera As PartnerMaxDug
    Friend ThrdPOSKasa As classPOSKasa

    Friend Sub RunThreadDugPartnera()
        ThrdPOSKasa.MaksimalniDugPartneraAsync(dugPartnera.Partner, dugPartnera.MaxDug, dugPartnera.MaxDugVrstaRacuna, Now, dugPartnera.MaxDugOd)
    End Sub
End Class
