' Stand-in cloud server: the code lists' reads that the kept families alone do not give. The cities (Refresh_Gradovi,
' family Gradovi) each with its canton's entity (K_ENTITET, which GKElektroKUFKIF reads from a city's row); the articles'
' barcodes that ArtikliBarKodoviForm saves in its own table (Snimi_BarKod, "ArtikalBarKodovi") kept in the table that
' Refresh_BarKode gives (tblArtikalBarKodovi), and removed by the barcode (Brisi_BarKod) or the article
' (Brisi_Barkod_SviZaArtikal); the till's printers per article group (CloudRMServisi POS_SnimiGrupaPrint, the rows of
' TouchPOSPomPrinteri's grid under the names POS_PomocniPrinteriGrupeLista_LINQ gives them) kept in the columns that
' Refresh_SkladKasaPrint gives (family SkladKasaPrint), in place of those of the same warehouse and till.

Partial Public Class Store

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Sifrarnici(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "Refresh_Gradovi"
                SyncLock _lock
                    Dim gradovi = NapraviPogled(Kept(firma, "Gradovi", False), "Gradovi", New List(Of KeyValuePair(Of String, Object)), Nothing)
                    Dim kantoni = Kept(firma, "Kantoni", False)
                    Dim t = gradovi.Tables(0)
                    If kantoni IsNot Nothing AndAlso t.Columns.Contains("K_ENTITET") Then
                        For Each r As DataRow In t.Rows
                            Dim k = kantoni.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("KANTON_ID")) = Convert.ToString(r("KANTON_ID")))
                            If k IsNot Nothing Then r("K_ENTITET") = k("K_ENTITET")
                        Next
                    End If
                    Return Procitano(op, ulaz, gradovi)
                End SyncLock
            Case "Snimi_BarKod"
                ' The screen's table, named as InicijalizacijaPraznogDS names it, is kept as the seed's.
                For Each t As DataTable In CType(ulaz("DSS"), DataSet).Tables
                    t.TableName = "tblArtikalBarKodovi"
                Next
            Case "Brisi_BarKod" : ulaz("ART_BARKOD") = ulaz("barKodZaBrisanje")
            Case "Brisi_Barkod_SviZaArtikal" : ulaz("ART_SIFRA") = ulaz("zaSifru")
            Case "POS_SnimiGrupaPrint"
                SyncLock _lock
                    Dim t = Kept(firma, "SkladKasaPrint", True).Tables(0)
                    Dim poslano = CType(ulaz("xDT"), DataTable)
                    For Each p As DataRow In poslano.Rows
                        For Each r In t.Select("SKG_SKLADISTE = " & CInt(p("SKG_SKLADISTE")) & " AND SKG_KASA = " & CInt(p("SKG_KASA")))
                            t.Rows.Remove(r)
                        Next
                    Next
                    Dim id = NajveciId(t.DataSet)
                    ' The grid's columns as POS_PomocniPrinteriGrupeLista_LINQ names them: the kept column of each.
                    Dim kolone = {"SKG_SKLADISTE", "SKG_KASA", "SKG_GRUPA|AGP_ID", "SKG_POS1|POS1", "SKG_POS2|POS2", "SKG_KOPIJE1|KOPIJE1", "SKG_KOPIJE2|KOPIJE2", "SKG_KUHINJSKINACIN|KUHINJA"}
                    For Each p As DataRow In poslano.Rows
                        Dim n = t.NewRow()
                        id += 1 : n("SKG_ID") = id
                        For Each k In kolone.Select(Function(x) x.Split("|"c))
                            Dim v = p(k.Last())
                            If Convert.ToString(v).Trim() <> "" Then n(k(0)) = v
                        Next
                        t.Rows.Add(n)
                    Next
                    t.AcceptChanges()
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", ""}, {"odgovor", id}})
                End SyncLock
        End Select
        Return Nothing
    End Function

End Class
