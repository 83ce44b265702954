' Stand-in cloud server: the payment orders' sub-dialogs, worked out from the orders it keeps (Virmani). A new date for the
' chosen orders (Virmani_UpdateDatum) and the company's account as the payer's account of the chosen orders
' (Virmani_UpdateRacun, VI_RAC1 as VirmaniDobavForm fills it): the ids come comma-joined; an empty answer means done.
' The articles' sub-dialogs, worked out from the articles kept (Artikli): a new code for an article (PromjenaSifreArtikla;
' merged into an existing code, the old article goes), and a text replaced in the articles' names (Artikli_PromjeniNaziv,
' Vrsta 0, the one field of the dialog's titles that the kept articles hold: ART_NAZIV). An auxiliary document's lines from
' a CSV file (PomDok_ImportCSV): each code (iNacin 0) or barcode (1, its article's code from the kept BarKode) and quantity
' sent becomes a line of the header ZagID (tblPomSta of PomDok, as PomocniDokumenti.vb keeps them).
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme3(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim kolona As String
        Select Case op.Name
            Case "PomDok_ImportCSV"
                SyncLock _lock
                    Dim ds = Kept(firma, "PomDok", True)
                    Dim sta = ds.Tables("tblPomSta")
                    Dim kodovi = Kept(firma, "BarKode", False)
                    For Each r As DataRow In CType(ulaz("DSStavke"), DataSet).Tables(0).Rows
                        Dim n = sta.NewRow()
                        n("PS_ID") = NajveciId(ds) + 1 : n("PZ_ID") = CInt(ulaz("ZagID")) : n("PS_KOLICINA") = CDec(r("kolicina"))
                        n("PS_SIFRA") = CStr(r("sifra"))
                        If CShort(ulaz("iNacin")) = 1 Then
                            n("PS_UNESENIBARKOD") = CStr(r("sifra"))
                            Dim bk = If(kodovi Is Nothing, Nothing, kodovi.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("ART_BARKOD")) = CStr(r("sifra"))))
                            If bk IsNot Nothing Then n("PS_SIFRA") = bk("ART_SIFRA")
                        End If
                        sta.Rows.Add(n)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "PromjenaSifreArtikla", "Artikli_PromjeniNaziv"
                SyncLock _lock
                    Dim t = Kept(firma, "Artikli", True).Tables(0)
                    If op.Name = "Artikli_PromjeniNaziv" Then
                        If CInt(ulaz("Vrsta")) = 0 Then
                            For Each r As DataRow In t.Rows
                                r("ART_NAZIV") = Convert.ToString(r("ART_NAZIV")).Replace(CStr(ulaz("IzNaziva")), CStr(ulaz("UNaziv")))
                            Next
                        End If
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    End If
                    Dim stari = t.Select("ART_SIFRA = '" & CStr(ulaz("staraSifra")).Replace("'", "''") & "'")
                    If stari.Length = 0 Then Return New Dictionary(Of String, Object) From {{"", -1}, {"sMessage", "Nema artikla " & CStr(ulaz("staraSifra"))}}
                    If CShort(ulaz("iUpdatePostojeceg")) = 0 Then stari(0)("ART_SIFRA") = CStr(ulaz("NovaSifra")) Else stari(0).Delete()
                    t.AcceptChanges()
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", 0}, {"sMessage", ""}}
            Case "Virmani_UpdateDatum" : kolona = "VI_DATUM"
            Case "Virmani_UpdateRacun" : kolona = "VI_RAC1"
            Case Else : Return Nothing
        End Select
        Dim vrijednost = ulaz(If(kolona = "VI_DATUM", "Datum", "Racun"))
        Dim ids = Convert.ToString(ulaz("NizVirmana")).Split(","c).Select(Function(s) s.Trim()).ToList()
        SyncLock _lock
            Dim ds = Kept(firma, "Virmani", False)
            If ds IsNot Nothing Then
                For Each r As DataRow In ds.Tables(0).Rows
                    If ids.Contains(Convert.ToString(r("VI_VIRMANID"))) Then r(kolona) = vrijednost
                Next
            End If
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ""}}
    End Function

End Class
