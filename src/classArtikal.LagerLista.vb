Imports System.ServiceModel

''' <summary>
''' The article lists of the stock and order queries (producers and importers with their till
''' codes), the trade names for an MRU box, every article's bar codes in one field, and the
''' articles of the services' price list.
''' </summary>
Partial Public Class classArtikal

    Private Shared _barkodoviSlozeni As DataTable
    Private Shared _barkodoviSlozeniDatum As Date

    ''' <summary>The producers of the articles as ID (P_SIFRA), NAZIV and PLU (P_PLUKASE).</summary>
    Friend Shared Function PopulateGridProizvodjaciLager_LINQ() As DataTable
        Return LagerLista(PopulateProizvodjaceLINQ(), "Proizvodjaci")
    End Function

    ''' <summary>The importers of the articles as ID (P_SIFRA), NAZIV and PLU (P_PLUKASE).</summary>
    Friend Shared Function PopulateGridUvozniciLager_LINQ() As DataTable
        Return LagerLista(PopulateUvoznikeLINQ(), "Uvoznici")
    End Function

    Private Shared Function LagerLista(ByVal Partneri As DataTable, ByVal ImeTabele As String) As DataTable
        Dim dt As New DataTable(ImeTabele)
        dt.Columns.Add("ID", GetType(String))
        dt.Columns.Add("NAZIV", GetType(String))
        dt.Columns.Add("PLU", GetType(String))
        For Each r As DataRow In Partneri.Rows
            Dim p As DataRow = classPartneri.cachePartneri.Rows.Find(r("P_SIFRA"))
            dt.Rows.Add(r("P_SIFRA"), r("P_NAZIV"), If(p Is Nothing, DBNull.Value, p("P_PLUKASE")))
        Next
        Return dt
    End Function

    ''' <summary>The articles for the stock-card query: ART_SIFRA, ART_NAZIV, AGP_NAZIV (the group) and ART_POS_PLUKASE.</summary>
    Friend Shared Function PopulateArtikalaGridZaKartice_LINQ() As DataTable
        Dim dt As New DataTable("Artikli")
        dt.Columns.Add("ART_SIFRA", GetType(String))
        dt.Columns.Add("ART_NAZIV", GetType(String))
        dt.Columns.Add("AGP_NAZIV", GetType(String))
        dt.Columns.Add("ART_POS_PLUKASE", GetType(String))
        Dim dv As New DataView(cacheArtikli)
        dv.Sort = "ART_SIFRA"
        For Each a As DataRowView In dv
            Dim grupa As DataRow = Nothing
            If Not IsDBNull(a("ART_GRUPA")) Then grupa = classArtikliKategorije.cacheGrupeArtikala.Rows.Find(a("ART_GRUPA"))
            dt.Rows.Add(a("ART_SIFRA"), a("ART_NAZIV"), If(grupa Is Nothing, DBNull.Value, grupa("AGP_NAZIV")), a("ART_POS_PLUKASE"))
        Next
        dv.Dispose()
        Return dt
    End Function

    ''' <summary>Fills the MRU box with the trade names the articles use, each once.</summary>
    Friend Shared Sub PopulateMRUBrend(ByVal mru As DevExpress.XtraEditors.MRUEdit)
        mru.Properties.Items.Clear()
        Dim brendovi As New SortedSet(Of String)
        For Each r As DataRow In cacheArtikli.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            If NullToPrazno(r("ART_BREND")).Trim <> "" Then brendovi.Add(NullToPrazno(r("ART_BREND")).Trim)
        Next
        For Each b As String In brendovi
            mru.Properties.Items.Add(b)
        Next
    End Sub

    ''' <summary>
    ''' Every article's bar codes (cacheArtikalBarkodovi) in one field: SKC_SIFRA (the article) and
    ''' BARKODOVI ("code1, code2"), keyed by the article; made again when the bar-code cache changes.
    ''' </summary>
    Public Shared ReadOnly Property cacheBarkodoviSlozeni As DataTable
        Get
            If _barkodoviSlozeni Is Nothing OrElse _barkodoviSlozeniDatum <> cacheArtikalBarkodovi_Datum Then
                Dim dt As New DataTable("BarkodoviSlozeni")
                dt.Columns.Add("SKC_SIFRA", GetType(String))
                dt.Columns.Add("BARKODOVI", GetType(String))
                dt.PrimaryKey = New DataColumn() {dt.Columns("SKC_SIFRA")}
                If cacheArtikalBarkodovi.Columns.Contains("ART_SIFRA") Then
                    Dim dv As New DataView(cacheArtikalBarkodovi)
                    dv.Sort = "ART_SIFRA, ART_BARKOD"
                    For Each r As DataRowView In dv
                        Dim sifra As String = NullToPrazno(r("ART_SIFRA"))
                        Dim postoji As DataRow = dt.Rows.Find(sifra)
                        If postoji Is Nothing Then
                            dt.Rows.Add(sifra, NullToPrazno(r("ART_BARKOD")))
                        Else
                            postoji("BARKODOVI") = postoji("BARKODOVI").ToString & ", " & NullToPrazno(r("ART_BARKOD"))
                        End If
                    Next
                    dv.Dispose()
                End If
                _barkodoviSlozeni = dt
                _barkodoviSlozeniDatum = cacheArtikalBarkodovi_Datum
            End If
            Return _barkodoviSlozeni
        End Get
    End Property

    ''' <summary>The articles of the services' price list (KojeStavke as the form chooses them).</summary>
    Friend Shared Function FUCjenovnik_PopulateGrid(ByVal KojeStavke As Short) As DataTable
        Dim cl As New CloudAlati.CloudAlatiClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            Dim ds As DataSet = cl.FUCjenovnik_PopulateGrid(gFirmaGUID, KojeStavke)
            cl.Close()
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable
            Return ds.Tables(0)
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("classArtikal-FUCjenovnik_PopulateGrid", ex.ToString)
            Return New DataTable
        End Try
    End Function

End Class
