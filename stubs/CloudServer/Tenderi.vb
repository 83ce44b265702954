' Stand-in cloud server: the contracts with customers and suppliers (CloudRMServisi Tenderi_*). The list of a year's
' contracts of one kind (Vrsta: 0 customers, 1 suppliers, the header's UG_TIP) comes from the kept headers (family
' TenderiZag), with each partner's name (P_NAZIV) from the kept partners.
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

End Class
