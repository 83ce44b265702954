' Members of classCjenovnik that its own pieces use but none declares.

Partial Public Class classCjenovnik

    ''' <summary>
    ''' Rows.Find on cacheSkladCijene needs the key (SKC_SKLADISTE, SKC_SIFRA), in that order. The
    ''' cache counts as constructed even if this setup throws.
    ''' </summary>
    Private Shared Sub Constructor_SkladCijene()
        Try
            cacheSkladCijene.PrimaryKey = New DataColumn() {cacheSkladCijene.Columns("SKC_SKLADISTE"), cacheSkladCijene.Columns("SKC_SIFRA")}
        Catch ex As Exception
            MsgBox("Constructor SkladCijene " & ex.Message)
        End Try
        cacheSkladCijene_Constructed = True
    End Sub

    ''' <summary>
    ''' The article's short name as GetArtikalNameEx resolves the input (code, catalogue number,
    ''' barcode or name); empty when the article is not usable in the warehouse.
    ''' </summary>
    Friend Shared Function GetArtikalNameShort(ByVal Ulaz As String, ByVal iKonto As Integer, ByVal SamoAktivneSifre As Boolean) As String
        Return GetArtikalNameEx(Ulaz, iKonto, SamoAktivneSifre).Naziv
    End Function

    ''' <summary>
    ''' One row with the article's columns (cacheArtikli), its price-list columns in the warehouse
    ''' Konto (cacheSkladCijene, SKC_*) and its tariff (cacheTarife, TAR_*); Nothing when the
    ''' article has no price in that warehouse.
    ''' </summary>
    Friend Shared Function ArtikalInfoPoCjenovniku_LINQ(ByVal Sifra As String, ByVal Konto As Integer) As DataRow
        Dim artRow As DataRow = classArtikal.cacheArtikli.Rows.Find(Sifra)
        If artRow Is Nothing Then Return Nothing
        Dim skcRow As DataRow = cacheSkladCijene.Rows.Find(New Object() {CStr(Konto), Sifra})
        If skcRow Is Nothing Then Return Nothing
        Dim tarRow As DataRow = Nothing
        If Not IsDBNull(artRow("ART_TARIFA")) Then tarRow = classTarife.cacheTarife.Rows.Find(artRow("ART_TARIFA"))

        Dim dt As New DataTable("ArtikalInfo")
        For Each tablica As DataTable In New DataTable() {classArtikal.cacheArtikli, cacheSkladCijene, classTarife.cacheTarife}
            For Each c As DataColumn In tablica.Columns
                If Not dt.Columns.Contains(c.ColumnName) Then dt.Columns.Add(c.ColumnName, c.DataType)
            Next
        Next
        Dim red As DataRow = dt.NewRow
        For Each izvor As DataRow In New DataRow() {tarRow, skcRow, artRow}
            If izvor Is Nothing Then Continue For
            For Each c As DataColumn In izvor.Table.Columns
                red(c.ColumnName) = izvor(c)
            Next
        Next
        dt.Rows.Add(red)
        Return red
    End Function

    Private Shared Function KlijentArtikli() As CloudArtikli.CloudArtikliClient
        Dim wSVC As New CloudArtikli.CloudArtikliClient
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Return wSVC
    End Function

    ''' <summary>
    ''' Makes the article active or inactive in the price list of the warehouse (0: every
    ''' warehouse); a refusal from the service is shown.
    ''' </summary>
    Friend Sub OsvjeziStatusAktivno(ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String)
        Dim odgovor As String = ""
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            odgovor = wSVC.OsvjeziStatusAktivno(gFirmaGUID, isAktivno, Skladiste, Artikal)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            GlobalServiceMessage("classCjenovnik-OsvjeziStatusAktivno", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then WarningMessage(odgovor)
    End Sub

    ''' <summary>
    ''' Puts deleted price-list rows (the table of tblSkladCijene rows) back into the price list,
    ''' into their own warehouses or, when NaPraznoSkladiste is not 0, into that one; a refusal is
    ''' shown.
    ''' </summary>
    Friend Sub VratiArtikalCjenovniku(ByVal dt As DataTable, ByVal NaPraznoSkladiste As Short)
        Dim odgovor As String = ""
        Dim ds As New DataSet("Cjenovnik")
        ds.Tables.Add(dt.Copy)
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            odgovor = wSVC.VratiArtikalCjenovniku(gFirmaGUID, ds, NaPraznoSkladiste)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            GlobalServiceMessage("classCjenovnik-VratiArtikalCjenovniku", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then WarningMessage(odgovor)
    End Sub

    ''' <summary>Deletes the listed articles (xNiz) from the warehouse's price list; returns the service's refusal, empty on success.</summary>
    Friend Shared Function Brisi(ByVal xNiz As String, ByVal Skladiste As Short) As String
        Dim odgovor As String = ""
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            odgovor = wSVC.BrisiArtikalIzCjenovnika(gFirmaGUID, xNiz, Skladiste)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            odgovor = ex.Message
            GlobalServiceMessage("classCjenovnik-Brisi", ex.ToString)
        End Try
        Return odgovor
    End Function

    ''' <summary>
    ''' Copies the price-list rows of the article Sifra in every warehouse to the new code NovaSifra
    ''' (as classArtikal.Clone2Cache does for the article), unless the new code already has one
    ''' there, and writes the cache.
    ''' </summary>
    Friend Shared Sub Clone2Cache(ByVal Sifra As String, ByVal NovaSifra As String)
        Dim redovi() As DataRow = (From r In cacheSkladCijene.AsEnumerable Where NullToPrazno(r("SKC_SIFRA")) = Sifra).ToArray
        If redovi.Length = 0 Then Exit Sub
        For Each r As DataRow In redovi
            If cacheSkladCijene.Rows.Find(New Object() {r("SKC_SKLADISTE"), NovaSifra}) IsNot Nothing Then Continue For
            Dim n As DataRow = cacheSkladCijene.NewRow
            n.ItemArray = r.ItemArray
            n("SKC_SIFRA") = NovaSifra
            cacheSkladCijene.Rows.Add(n)
        Next
        cacheSkladCijene.AcceptChanges()
        WriteCacheXML_Async(cacheSkladCijene, "tblSkladCijene", Now)
    End Sub

End Class
