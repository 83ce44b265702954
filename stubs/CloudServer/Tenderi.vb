' Stand-in cloud server: the contracts with customers and suppliers (CloudRMServisi Tenderi_*). The list of a year's
' contracts of one kind (Vrsta: 0 customers, 1 suppliers, the header's UG_TIP) comes from the kept headers (family
' TenderiZag), with each partner's name (P_NAZIV) from the kept partners. The documents' contract look-up (CloudRM
' PopulateTenderiZaRobno: invoices and customer orders kind 0, calculations, supplier and work orders 1) gives the kept
' active contracts of that kind and partner ("%" any partner, as under SlobodniUgovori) in force on the day sent.
Partial Public Class Store

    ''' <summary>The kept contracts of the year (UG_DATUMUGOVORA) and kind (UG_TIP) that Tenderi_PopulateGridZag asks for.</summary>
    Private Function Ugovori(op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim firma = Convert.ToString(ulaz("FirmaID"))
        Dim pogled As New DataSet("TenderiZag")
        SyncLock _lock
            Dim ds = Kept(firma, "TenderiZag", False)
            Dim partneri = Kept(firma, "Partneri", False)
            Dim t = ds.Tables(0).Clone()
            pogled.Tables.Add(t)
            For Each r As DataRow In ds.Tables(0).Rows
                If Convert.ToString(r("UG_TIP")) <> Convert.ToString(ulaz("Vrsta")) OrElse IsDBNull(r("UG_DATUMUGOVORA")) OrElse CDate(r("UG_DATUMUGOVORA")).Year <> CInt(ulaz("Godina")) Then Continue For
                t.ImportRow(r)
                Dim p = If(partneri Is Nothing OrElse partneri.Tables.Count = 0, Nothing, partneri.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(r("UG_ZAKUPACID"))))
                If p IsNot Nothing Then t.Rows(t.Rows.Count - 1)("P_NAZIV") = p("P_NAZIV")
            Next
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", pogled, VrstaOperacije.Citanje, Nothing)}}
    End Function

    ''' <summary>
    ''' The contracts in force on naDan that PopulateTenderiZaRobno gives a document's look-up (VM the contract's id, DM its
    ''' number and title, DATUM its date): the kept active headers (UG_STATUSUGOVORAID 1) of the kind iTip (UG_TIP) whose
    ''' partner is zaPartnera (a LIKE pattern: "%" any), begun (UG_DATUMPOCETKA, else UG_DATUMUGOVORA) by the day and
    ''' neither ended (UG_ZAVRSETKA) before it nor broken off (UG_PREKIDA) by it.
    ''' </summary>
    Private Function TenderiZaRobno(op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim naDan = CDate(ulaz("naDan")).Date
        Dim pogled As New DataSet("zaTendere")
        Dim t = pogled.Tables.Add("Tenderi")
        t.Columns.Add("VM", GetType(Integer)) : t.Columns.Add("DM", GetType(String)) : t.Columns.Add("DATUM", GetType(Date))
        SyncLock _lock
            Dim ds = Kept(Convert.ToString(ulaz("FirmaID")), "TenderiZag", False)
            For Each r As DataRow In ds.Tables(0).Rows
                Dim dan = Function(k As String) If(IsDBNull(r(k)), Date.MaxValue, CDate(r(k)).Date)
                Dim pocetak = If(IsDBNull(r("UG_DATUMPOCETKA")), dan("UG_DATUMUGOVORA"), dan("UG_DATUMPOCETKA"))
                If Convert.ToString(r("UG_TIP")) <> Convert.ToString(ulaz("iTip")) OrElse Convert.ToString(r("UG_STATUSUGOVORAID")) <> "1" OrElse
                   Not Convert.ToString(r("UG_ZAKUPACID")) Like Convert.ToString(ulaz("zaPartnera")).Replace("%", "*") OrElse
                   pocetak > naDan OrElse dan("UG_ZAVRSETKA") < naDan OrElse dan("UG_PREKIDA") <= naDan Then Continue For
                t.Rows.Add(r("UG_ID"), (Convert.ToString(r("UG_BROJUGOVORA")) & " " & Convert.ToString(r("UG_NASLOV"))).Trim(), r("UG_DATUMUGOVORA"))
            Next
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", pogled, VrstaOperacije.Citanje, Nothing)}}
    End Function

End Class
