Imports System.IO
Imports System.ServiceModel

''' <summary>
''' Pricing policies (politike): the shared cache cachePolitike ("tblPolitike", key POL_ID)
''' downloaded as a zipped stream through CloudRefreshStream, the deletes through
''' CloudSifrarnici2, the "%" convention of the policy fields ("%" stands for every partner,
''' group, brand, ...), and the selection lists of the policy wizards, each with a MyFlag column
''' the wizard ticks.
''' </summary>
Partial Public Class classPolitike

    Public Shared cachePolitike As New DataTable, cachePolitike_Constructed As Boolean = False, cachePolitike_Datum As Date, cachePolitike_Tip As Integer = 0

#Region "Cache"
    ''' <summary>
    ''' Tip 0 reads the cache file and, online, refreshes from cachePolitike_Datum; 1 downloads
    ''' every policy; 2 downloads those changed since cachePolitike_Datum. The download arrives as
    ''' a zip stream, which is written to the temp folder and read back as a DataSet.
    ''' </summary>
    Public Shared Sub QueuePolitike_Stream(ByVal Tip As Integer)
        cachePolitike_Tip = Tip
        If cachePolitike_Tip = 0 Then
            cachePolitike_Tip = 1
            Dim izFajla As DataTable = ReadCacheXML("tblPolitike")
            If izFajla IsNot Nothing Then
                cachePolitike = izFajla
                Constructor_Politike()
                cachePolitike_Tip = 2
            End If
        End If
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cachePolitike_Constructed = True
            Exit Sub
        End If

        Dim d As Date = Nothing
        If cachePolitike_Tip = 2 Then d = cachePolitike_Datum

        Dim client As New CloudRefreshStream.CloudRefreshStreamClient
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshStream"))
        Dim err As String = ""
        Dim file As Stream = Nothing
        Dim TableName As String = "tblPolitike"
        Try
            client.DownloadPolitike(d, gFirmaGUID, LR(1035), LR(1077), LR(253), cachePolitike_Tip, gAutoLoginKorisnik, "", "tblPolitike.zip", TableName, file)
            client.Close()
        Catch ex As Exception
            client.Abort()
            err = ex.Message
        End Try
        If err <> String.Empty OrElse file Is Nothing Then Exit Sub

        Dim fajlFullPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\tblPolitike.zip"
        Dim sFile As New FileStream(fajlFullPath, FileMode.Create)
        Dim buf(2047) As Byte
        Dim n As Integer
        Do
            n = file.Read(buf, 0, 2048)
            sFile.Write(buf, 0, n)
        Loop Until n = 0
        sFile.Flush()
        sFile.Close()

        Dim ds As DataSet = Unzip_SlobodniFajl_U_DS(fajlFullPath)
        If ds Is Nothing OrElse Not ds.Tables.Contains("tblPolitike") Then Exit Sub
        If Not cachePolitike_Constructed OrElse cachePolitike_Tip = 1 Then
            cachePolitike = ds.Tables("tblPolitike").Copy
            Constructor_Politike()
        ElseIf ds.Tables("tblPolitike").Rows.Count > 0 Then
            Try
                cachePolitike.Merge(ds.Tables("tblPolitike").Copy)
            Catch ex As Exception
                ' A merge that does not fit the cached schema reloads everything.
                QueuePolitike_Stream(1)
                Exit Sub
            End Try
        End If
        cachePolitike_Datum = Now
        WriteCacheXML(cachePolitike, "tblPolitike", cachePolitike_Datum)
        ds.Dispose()
    End Sub

    Private Shared Sub Constructor_Politike()
        Try
            cachePolitike.PrimaryKey = New DataColumn() {cachePolitike.Columns("POL_ID")}
        Catch ex As Exception
            MsgBox("Constructor Politike " & ex.Message)
        End Try
        cachePolitike_Constructed = True
    End Sub
#End Region

#Region "Service"
    ''' <summary>Deletes every expired policy on the service; returns its message.</summary>
    Friend Shared Function ObrsiSveIstekle() As String
        Dim poruka As String = String.Empty
        Dim client As CloudSifrarnici2.CloudSifrarnici2Client = Klijent()
        Try
            poruka = client.Politike_ObrsiSveIstekle(gFirmaGUID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classPolitike-ObrsiSveIstekle", ex.ToString)
        End Try
        Return poruka
    End Function

    ''' <summary>Deletes every policy of that name and kind (Vrsta) on the service; returns its message.</summary>
    Friend Shared Function ObrisiPoNazivu(ByVal Naziv As String, ByVal Vrsta As Short) As String
        Dim poruka As String = String.Empty
        Dim client As CloudSifrarnici2.CloudSifrarnici2Client = Klijent()
        Try
            poruka = client.Politike_ObrisiPoNazivu(gFirmaGUID, Naziv, Vrsta)
            client.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classPolitike-ObrisiPoNazivu", ex.ToString)
        End Try
        Return poruka
    End Function

    ''' <summary>
    ''' Deletes the policies whose ids are listed ("1,2,3") on the service; an empty answer means
    ''' done, and the rows then leave the cache.
    ''' </summary>
    Friend Shared Function BrisiMultiple(ByVal IDs As String) As String
        Dim poruka As String = String.Empty
        Dim client As CloudSifrarnici2.CloudSifrarnici2Client = Klijent()
        Try
            poruka = client.Brisi_Politike_Multiple(gFirmaGUID, IDs)
            client.Close()
            If String.IsNullOrWhiteSpace(poruka) Then
                For Each id As String In IDs.Split(","c)
                    Dim r As DataRow = cachePolitike.Rows.Find(CInt(id))
                    If r IsNot Nothing Then cachePolitike.Rows.Remove(r)
                Next
                cachePolitike.AcceptChanges()
            End If
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
            GlobalServiceMessage("classPolitike-BrisiMultiple", ex.ToString)
        End Try
        Return poruka
    End Function

    Private Shared Function Klijent() As CloudSifrarnici2.CloudSifrarnici2Client
        Dim client As New CloudSifrarnici2.CloudSifrarnici2Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
        Return client
    End Function
#End Region

#Region "The % convention"
    ''' <summary>A stored "%" (every value) shows as an empty field.</summary>
    Friend Shared Function Posto2Prazno(ByVal Vrijednost As Object) As String
        Dim s As String = NullToPrazno(Vrijednost)
        If s = "%" Then Return ""
        Return s
    End Function

    ''' <summary>An empty field is stored as "%" (every value).</summary>
    Friend Shared Function Prazno2Posto(ByVal Vrijednost As Object) As String
        Dim s As String = NullToPrazno(Vrijednost)
        If s.Trim = "" Then Return "%"
        Return s
    End Function
#End Region

#Region "Wizard lists"
    ''' <summary>The rows of a view copied into a table whose first column MyFlag (False) the wizard ticks.</summary>
    Private Shared Function SaZastavicom(ByVal dt As DataTable) As DataTable
        Dim c As DataColumn = dt.Columns.Add("MyFlag", GetType(Boolean))
        c.DefaultValue = False
        For Each r As DataRow In dt.Rows
            r("MyFlag") = False
        Next
        c.SetOrdinal(0)
        Return dt
    End Function

    ''' <summary>The distinct non-empty values of one cache column, in order, under that column's name.</summary>
    Private Shared Function Razliciti(ByVal Izvor As DataTable, ByVal Kolona As String) As DataTable
        Dim dv As New DataView(Izvor)
        dv.RowFilter = "ISNULL(" & Kolona & ", '') <> ''"
        dv.Sort = Kolona
        Dim dt As DataTable = dv.ToTable(True, Kolona)
        dv.Dispose()
        Return SaZastavicom(dt)
    End Function

    ''' <summary>The partner types in use (P_TIPPARTNERA).</summary>
    Friend Function PopulateGridTipPartneraLINQ() As DataTable
        Return Razliciti(classPartneri.cachePartneri, "P_TIPPARTNERA")
    End Function

    ''' <summary>The active warehouses (SKL_ID, SKL_NAZIV).</summary>
    Friend Function PopulateGridSkladNeLINQ() As DataTable
        Return SaZastavicom(classSklad.PopulateGridSklad(True, 0).ToTable("Skladista", False, "SKL_ID", "SKL_NAZIV"))
    End Function

    ''' <summary>The active partners (P_SIFRA, P_NAZIV, P_TIPPARTNERA).</summary>
    Friend Function PopulateGridPartneriLINQ() As DataTable
        Dim dv As New DataView(classPartneri.cachePartneri)
        dv.RowFilter = "P_AKTIVNO <> 0"
        dv.Sort = "P_NAZIV"
        Dim dt As DataTable = dv.ToTable("Partneri", False, "P_SIFRA", "P_NAZIV", "P_TIPPARTNERA")
        dv.Dispose()
        Return SaZastavicom(dt)
    End Function

    ''' <summary>The partners named as producer of an article (P_SIFRA, P_NAZIV).</summary>
    Friend Function PopulateGridProizvodjaciLINQ() As DataTable
        Return SaZastavicom(classArtikal.PopulateProizvodjaceLINQ())
    End Function

    ''' <summary>The partners named as importer of an article (P_SIFRA, P_NAZIV).</summary>
    Friend Function PopulateGridUvoznikLINQ() As DataTable
        Return SaZastavicom(classArtikal.PopulateUvoznikeLINQ())
    End Function

    ''' <summary>The active article groups (AGP_ID, AGP_NAZIV, AGP_KATEGORIJA).</summary>
    Friend Function PopulateGridGrupeLINQ() As DataTable
        Return SaZastavicom(classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ())
    End Function

    ''' <summary>
    ''' The articles (ART_SIFRA, ART_NAZIV, Proizvodjac, Grupa, ART_MARKA, ART_RANG): producer and
    ''' group by name.
    ''' </summary>
    Friend Function PopulateGridArtikliLINQ() As DataTable
        Dim dt As New DataTable("Artikli")
        dt.Columns.Add("ART_SIFRA", GetType(String))
        dt.Columns.Add("ART_NAZIV", GetType(String))
        dt.Columns.Add("Proizvodjac", GetType(String))
        dt.Columns.Add("Grupa", GetType(String))
        dt.Columns.Add("ART_MARKA", GetType(String))
        dt.Columns.Add("ART_RANG", GetType(String))
        Dim dv As New DataView(classArtikal.cacheArtikli)
        dv.Sort = "ART_SIFRA"
        For Each a As DataRowView In dv
            Dim art As New classArtikal(NullToPrazno(a("ART_SIFRA")))
            dt.Rows.Add(a("ART_SIFRA"), a("ART_NAZIV"), classPartneri.GetPartnerNaziv(art.ProizvId), art.GrupaNaziv, a("ART_MARKA"), a("ART_RANG"))
            art.Dispose()
        Next
        dv.Dispose()
        Return SaZastavicom(dt)
    End Function

    ''' <summary>The brands in use (ART_MARKA).</summary>
    Friend Function PopulateGridMarkaLINQ() As DataTable
        Return Razliciti(classArtikal.cacheArtikli, "ART_MARKA")
    End Function

    ''' <summary>The ranks in use (ART_RANG).</summary>
    Friend Function PopulateGridRangLINQ() As DataTable
        Return Razliciti(classArtikal.cacheArtikli, "ART_RANG")
    End Function

    ''' <summary>The trade names in use (ART_BREND).</summary>
    Friend Function PopulateGridBrendLINQ() As DataTable
        Return Razliciti(classArtikal.cacheArtikli, "ART_BREND")
    End Function
#End Region

End Class
