' Members of classMojaFirma that its callers use but neither piece declares.

Partial Public Class classMojaFirma

    ''' <summary>
    ''' The services (articles of kind 347, "Usluga") for the real-estate service look-ups, VM the
    ''' article code and DM "code - name", from the article cache. Which services count as
    ''' static (Staticne) is held nowhere the client can read, so both calls get every service.
    ''' </summary>
    Friend Function PopulateLookUpEditora(ByVal Staticne As Boolean) As DataTable
        Dim dt As New DataTable("Usluge")
        dt.Columns.Add("VM", GetType(String))
        dt.Columns.Add("DM", GetType(String))
        If classArtikal.cacheArtikli Is Nothing OrElse Not classArtikal.cacheArtikli.Columns.Contains("ART_VRSTA") Then Return dt
        For Each r As DataRow In classArtikal.cacheArtikli.Select("ART_VRSTA = '347'", "ART_NAZIV")
            dt.Rows.Add(NullToPrazno(r("ART_SIFRA")), NullToPrazno(r("ART_SIFRA")) & " - " & NullToPrazno(r("ART_NAZIV")))
        Next
        Return dt
    End Function

End Class
