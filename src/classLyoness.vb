''' <summary>
''' Sends one bill with a cashback card to the loyalty service through CloudRMServisi7 (the
''' program's LyonessSlanjePodataka operation), marks it as sent (LyonessOznaciUpravoPrenesenuFakturu)
''' and gives the answer to the management form's LyonessPovratniInfo(zagID, message) on the form's
''' thread ("OK" when every part went). Runs on a background thread.
''' The bill is sent once for each cashback segment of its lines (AGP_LYONESS of the article group;
''' segment 0 when the lines do not carry it): the segment's lines as a zipped data set, the bill's
''' cashback number as the batch name and a row of keys (ZagID, card, date, number, segment, storno).
''' </summary>
Friend Class classLyoness

    Private _clientApp As LyonessManagementForm
    Private _stavke As DataTable
    Private _kartica As String
    Private _dok As String
    Private _datum As Date

    ''' <summary>
    ''' The form, the bill's lines, the form's name, the card, the document number and date. The
    ''' form's name and the last flag (False from the management form) select nothing here.
    ''' </summary>
    Sub New(ByVal ClientApp As LyonessManagementForm, ByVal Stavke As DataTable, ByVal ImeForme As String, ByVal Kartica As String,
            ByVal Dok As String, ByVal Datum As Date, ByVal Zastavica As Boolean)
        _clientApp = ClientApp
        _stavke = Stavke
        _kartica = Kartica
        _dok = Dok
        _datum = Datum
    End Sub

    ''' <summary>A bill: its cashback number is the document number (without "/" and "_") and the warehouse.</summary>
    Friend Sub ProcesirajRacun(ByVal ZagID As Integer, ByVal Kasa As Short, ByVal Skladiste As Short)
        Posalji(ZagID, Kasa, Skladiste, String.Empty, False)
    End Sub

    ''' <summary>
    ''' A cancellation of the bill with fiscal number BF: its cashback number is the original bill's
    ''' number (from the service, per segment), the warehouse, "_" and BF.
    ''' </summary>
    Friend Sub ProcesirajStornoRacun(ByVal ZagID As Integer, ByVal Kasa As Short, ByVal Skladiste As Short, ByVal BF As String)
        Posalji(ZagID, Kasa, Skladiste, BF, True)
    End Sub

    Private Sub Posalji(ByVal ZagID As Integer, ByVal Kasa As Short, ByVal Skladiste As Short, ByVal BF As String, ByVal isStorno As Boolean)
        Dim poruka As String = "OK"
        Dim client As New CloudRMServisi7.CloudRMServisi7Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
        Try
            For Each segment As Short In Segmenti()
                Dim broj As String
                If isStorno Then
                    broj = _clientApp.OcistiNaziv(client.LyonessVratiOriginalBrojRacunaZaStorno(gFirmaGUID, Skladiste, Kasa, BF, segment)) & Skladiste & "_" & BF
                Else
                    broj = _clientApp.OcistiNaziv(_dok) & Skladiste
                End If

                Dim ds As New DataSet("Lyoness")
                ds.Tables.Add(StavkeSegmenta(segment))
                Dim odgovor As String = NullToPrazno(client.LyonessSlanjePodataka(gFirmaGUID, GetFirma.LyonessID, Zip_DS_MEM(ds), broj, 1, Kljucevi(ZagID, broj, segment, isStorno)))
                If odgovor <> "OK" Then
                    poruka = odgovor
                    Exit For
                End If
                client.LyonessOznaciUpravoPrenesenuFakturu(gFirmaGUID, ZagID, Now, broj, segment, isStorno)
            Next
            client.Close()
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
        End Try

        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        _clientApp.Invoke(New MethodInvoker(Sub() _clientApp.LyonessPovratniInfo(ZagID, poruka)))
    End Sub

    Private Shared Function Segment(ByVal Red As DataRow) As Short
        If Not Red.Table.Columns.Contains("AGP_LYONESS") Then Return 0
        Return NullToInt16(Red("AGP_LYONESS"))
    End Function

    ''' <summary>The segments of the bill's lines, in their order.</summary>
    Private Function Segmenti() As List(Of Short)
        Dim lista As New List(Of Short)
        For Each red As DataRow In _stavke.Rows
            If Not lista.Contains(Segment(red)) Then lista.Add(Segment(red))
        Next
        Return lista
    End Function

    Private Function StavkeSegmenta(ByVal Seg As Short) As DataTable
        Dim dt As DataTable = _stavke.Clone
        For Each red As DataRow In _stavke.Rows
            If Segment(red) = Seg Then dt.ImportRow(red)
        Next
        Return dt
    End Function

    ''' <summary>The keys of the part sent, under the names of dbo.tblLyoness and the bill header.</summary>
    Private Function Kljucevi(ByVal ZagID As Integer, ByVal Broj As String, ByVal Seg As Short, ByVal isStorno As Boolean) As DataTable
        Dim dt As New DataTable("Kljucevi")
        dt.Columns.Add("LYN_RMZ_ID", GetType(Integer))
        dt.Columns.Add("LYN_KARTICA", GetType(String))
        dt.Columns.Add("RMZ_DATDOK", GetType(Date))
        dt.Columns.Add("LYN_IMEFAJLA", GetType(String))
        dt.Columns.Add("LYN_SEGMENT", GetType(Short))
        dt.Columns.Add("LYN_STORNO", GetType(Boolean))
        dt.Rows.Add(ZagID, _kartica, _datum, Broj, Seg, isStorno)
        Return dt
    End Function

End Class
