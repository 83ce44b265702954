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

''' <summary>
''' The service work orders of a year choice (RadniNalogServisaForm): p01 0 the daily journal, 1 a
''' range of years p02-p03, 2 the year p03; to the form's PopulateGridZagPrekoKlaseCallBack.
''' </summary>
Friend Class mh
    Friend cob As RadniNalogServisaForm
    Friend p01 As Short
    Friend p02 As Short
    Friend p03 As Short

    Friend Sub PopulateGridZagRNServisa()
        Dim dt As DataTable = classRMZag.PopulateGridZagRNServisa(96, p01, p03, p02)
        cob.Invoke(New MethodInvoker(Sub() cob.PopulateGridZagPrekoKlaseCallBack(dt, String.Empty)))
    End Sub
End Class
