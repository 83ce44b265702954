''' <summary>
''' Bar kodovi jednog artikla (SviBarKodovi, SifraArtikla): dodavanje, brisanje i snimanje kroz
''' classArtikalBarkodovi (Snimi_BarKod, Brisi_BarKod); nova kolekcija ide pozivaocu kroz SetBarKodoviCallBack.
''' </summary>
Public Class ArtikliBarKodoviForm
    ''' <summary>
    ''' The caller sets these three fields before showing the form. SviBarKodovi may be Nothing,
    ''' which gives an empty grid.
    ''' </summary>
    Friend SviBarKodovi As colArtikalBarKodovi
    Friend SifraArtikla As String
    Friend SetBarKodoviCallBack As SetArtikalBarKodoviDelegat

    Friend dtBarKodovi As DataTable

    Private Sub ArtikliBarKodoviForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        lblArtikal.Text = SifraArtikla
        PopulateGrid()
    End Sub

    ''' <summary>Bar kodovi iz kolekcije u tabeli ArtikalBarKodovi (kolone kao u kesu bar kodova).</summary>
    Friend Sub PopulateGrid()
        ' The method starts from an empty table with the barcode cache layout. The Rows.Add values
        ' must follow that layout's column order.
        dtBarKodovi = classArtikalBarkodovi.InicijalizacijaPraznogDS().Tables(0)
        If SviBarKodovi IsNot Nothing Then
            For Each bk As classArtikalBarkodovi In SviBarKodovi
                dtBarKodovi.Rows.Add(bk.BarKod, bk.ArtSifra, bk.Multiplikator, bk.PopustPos, bk.BarKodOpis)
            Next
        End If
        ' Loaded rows become Unchanged. Snimi saves only Added or Modified rows, and btnBrisi uses
        ' the row state to tell stored codes from new ones.
        dtBarKodovi.AcceptChanges()
        gcBarKodovi.DataSource = dtBarKodovi
    End Sub

    Private Sub btnNovi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovi.Click
        ' A new row defaults to multiplier 1, discount 0 and an empty description. The barcode
        ' itself is left for the user to type.
        Dim dr As DataRow = dtBarKodovi.NewRow
        dr("ART_SIFRA") = SifraArtikla
        dr("ART_MULTIPLIKATOR") = 1
        dr("ART_POPUST") = 0D
        dr("ART_BARKODOPIS") = ""
        dtBarKodovi.Rows.Add(dr)
        gvBarKodovi.FocusedRowHandle = gvBarKodovi.RowCount - 1
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrisi.Click
        Dim dr As DataRow = gvBarKodovi.GetFocusedDataRow()
        If dr Is Nothing Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(dr("ART_BARKOD")), "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        ' Rows added in this session are not stored yet, so only stored rows are deleted through
        ' Brisi. The Original version is used so that an edited code deletes the code that was
        ' actually stored.
        If dr.RowState <> DataRowState.Added Then
            Dim bk As New classArtikalBarkodovi(SifraArtikla)
            bk.BarKod = NullToPrazno(dr("ART_BARKOD", DataRowVersion.Original))
            bk.Brisi()
        End If
        ' Deleting an Added row removes it from the table outright. Other rows stay as Deleted,
        ' and NovaKolekcija skips them.
        dr.Delete()
    End Sub

    ''' <summary>Snima nove i izmijenjene bar kodove; vraca broj gresaka.</summary>
    Friend Function Snimi() As Integer
        Dim greske As Integer = 0
        For Each dr As DataRow In dtBarKodovi.Rows
            If dr.RowState <> DataRowState.Added AndAlso dr.RowState <> DataRowState.Modified Then Continue For
            ' Rows with a blank barcode are skipped and are not counted as errors.
            If NullToPrazno(dr("ART_BARKOD")).Trim = "" Then Continue For
            Dim bk As New classArtikalBarkodovi(SifraArtikla)
            ' A non-empty string from SnimiSync counts as one failure. The row's state tells it
            ' whether to insert or update.
            If Not String.IsNullOrWhiteSpace(bk.SnimiSync(dr.RowState = DataRowState.Added, dr)) Then greske += 1
        Next
        Return greske
    End Function

    ''' <summary>Kolekcija bar kodova iz grida, kakvu pozivalac cuva u artiklu.</summary>
    Friend Function NovaKolekcija() As colArtikalBarKodovi
        Dim col As New colArtikalBarKodovi
        For Each dr As DataRow In dtBarKodovi.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            Dim kod As String = NullToPrazno(dr("ART_BARKOD")).Trim
            ' Blank codes are dropped. For duplicates only the first occurrence is kept, because
            ' the collection is keyed by the code.
            If kod = "" OrElse col.Contains(kod) Then Continue For
            Dim bk As New classArtikalBarkodovi
            bk.ArtSifra = SifraArtikla
            bk.BarKod = kod
            bk.Multiplikator = CShort(NullToNula(dr("ART_MULTIPLIKATOR")))
            bk.PopustPos = NullToNula(dr("ART_POPUST"))
            bk.BarKodOpis = NullToPrazno(dr("ART_BARKODOPIS"))
            col.Add(bk, kod)
        Next
        Return col
    End Function

    Private Sub btnSnimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimi.Click
        SetHourGlass(True)
        Dim greske As Integer = Snimi()
        SetHourGlass(False)
        ' If any save failed, the form stays open and the caller is not given a new collection.
        If greske > 0 Then Exit Sub
        If SetBarKodoviCallBack IsNot Nothing Then SetBarKodoviCallBack.Invoke(NovaKolekcija())
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        ' Closing this way saves nothing and skips the callback.
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
