' What the forms hand to a background thread: the parameters of one load and the class that does
' it (classServisiRM, classCjenovnik), whose method then calls the form back.

''' <summary>The stock check of an invoice's lines (FaktureForm).</summary>
Friend Class KontrolaStanjaArtikla
    Friend Skladiste As Short
    Friend ZagID As Integer
    Friend Datum As Date
    Friend Servis As classServisiRM

    Friend Sub DajStanje()
        Servis.KontrolaRaspolozivosti(ZagID, Datum, Skladiste)
    End Sub
End Class

''' <summary>The purchases of an article (CjenDobavBeldeliaForm).</summary>
Friend Class PunjenjeNabavke
    Friend moj_SifraArtikla As String
    Friend myClassServisiRM As classServisiRM

    Friend Sub Puni()
        myClassServisiRM.PopulateGridNabavke(moj_SifraArtikla)
    End Sub
End Class

''' <summary>Every supplier's price list, loaded once (CjenDobavBeldeliaForm).</summary>
Friend Class PunjenjeCjenovnika
    Friend mojaClassCjenovnik As classCjenovnik

    Friend Sub Puni()
        mojaClassCjenovnik.PopulateGridCjenDobav("%")
    End Sub
End Class

''' <summary>The purchases and supplier prices of an article (NarudzbeDobavZbirna).</summary>
Friend Class li
    Friend Sifra As String
    Friend OriginalBroj As String
    Friend ServisRM As classServisiRM

    Friend Sub PopulateGridova_Nabavke_Cjenovnik()
        ServisRM.PopulateGridova_Nabavke_Cjenovnik(Sifra, OriginalBroj)
    End Sub
End Class

''' <summary>Every supplier's price list (NarudzbeDobavZbirna); "%" comes back as the message.</summary>
Friend Class lj
    Friend CjenovnikKlasa As classCjenovnik

    Friend Sub PopulateGridCjenovnikaDobavljaca()
        CjenovnikKlasa.PopulateGridCjenDobav("%")
    End Sub
End Class
