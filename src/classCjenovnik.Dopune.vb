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

End Class
