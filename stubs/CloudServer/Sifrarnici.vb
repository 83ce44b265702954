' Stand-in cloud server: the code lists' reads that the kept families alone do not give. The cities (Refresh_Gradovi,
' family Gradovi) each with its canton's entity (K_ENTITET, which GKElektroKUFKIF reads from a city's row); the articles'
' barcodes that ArtikliBarKodoviForm saves in its own table (Snimi_BarKod, "ArtikalBarKodovi") kept in the table that
' Refresh_BarKode gives (tblArtikalBarKodovi), and removed by the barcode (Brisi_BarKod) or the article
' (Brisi_Barkod_SviZaArtikal).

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
        End Select
        Return Nothing
    End Function

End Class
