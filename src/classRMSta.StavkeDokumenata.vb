''' <summary>
''' Lists of document lines read from the service for the item grids of the goods screens, one
''' call per document kind, and the service's revaluation and serial-number saves.
''' </summary>
Partial Public Class classRMSta

    ''' <summary>Sets the login and the address of the named service on a service client.</summary>
    Private Shared Sub PripremiKlijenta(ByVal client As Object, ByVal Servis As String)
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI(Servis))
    End Sub

    ''' <summary>
    ''' Runs one service read. On a fault the message is logged and an empty table named
    ''' "Stavke" comes back, so the screens bind an empty grid; a message the service returns is shown.
    ''' </summary>
    Private Shared Function CitajTablicu(ByVal client As Object, ByVal Servis As String, ByVal Poziv As Func(Of Object, String, Object), ByVal Naziv As String) As DataTable
        Dim WCFsuccess As Boolean = False
        Dim rezultat As Object = Nothing
        PripremiKlijenta(client, Servis)
        Try
            Dim sMessage As String = ""
            rezultat = Poziv(client, sMessage)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            GlobalServiceMessage("classRMSta-" & Naziv, ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
        End Try
        If TypeOf rezultat Is DataSet Then
            If CType(rezultat, DataSet).Tables.Count > 0 Then Return CType(rezultat, DataSet).Tables(0)
            Return New DataTable("Stavke")
        End If
        If rezultat Is Nothing Then Return New DataTable("Stavke")
        Return CType(rezultat, DataTable)
    End Function

    Private Shared Sub PrikaziPoruku(ByVal sMessage As String)
        If Not String.IsNullOrWhiteSpace(sMessage) Then ErrorMessage(sMessage)
    End Sub

    Friend Shared Function PopulateGridStaKalk(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateGridKalkSta(gFirmaGUID, ZagID, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateGridStaKalk")
    End Function

    Friend Shared Function PopulateGridStaFakt(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM4.CloudRM4Client, "CloudRM4", Function(c, m)
                                                                        Dim dt As DataTable = CType(c, CloudRM4.CloudRM4Client).PopulateGridFaktSta(gFirmaGUID, ZagID, m)
                                                                        PrikaziPoruku(m)
                                                                        Return dt
                                                                    End Function, "PopulateGridStaFakt")
    End Function

    Friend Shared Function PopulateGridStaNarKupaca(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateGridNarKupacaSta(gFirmaGUID, ZagID, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateGridStaNarKupaca")
    End Function

    Friend Shared Function PopulateGridStaNarDobav(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateGridNarDobavSta(gFirmaGUID, ZagID, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateGridStaNarDobav")
    End Function

    Friend Shared Function PopulateGridStaOstali(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRMServisi.CloudRMServisiClient, "CloudRMServisi", Function(c, m)
                                                                                         Dim dt As DataTable = CType(c, CloudRMServisi.CloudRMServisiClient).PopulateGridOstaliSta(gFirmaGUID, ZagID, m)
                                                                                         PrikaziPoruku(m)
                                                                                         Return dt
                                                                                     End Function, "PopulateGridStaOstali")
    End Function

    Friend Shared Function PopulateGridStaRNServisa(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRMServisi.CloudRMServisiClient, "CloudRMServisi", Function(c, m)
                                                                                         Dim dt As DataTable = CType(c, CloudRMServisi.CloudRMServisiClient).PopulateGridRNServisiSta(gFirmaGUID, ZagID, m)
                                                                                         PrikaziPoruku(m)
                                                                                         Return dt
                                                                                     End Function, "PopulateGridStaRNServisa")
    End Function

    ''' <summary>Lines of a transfer; ZaOtacID is the header it was made from.</summary>
    Friend Shared Function PopulateGridStaPrijenosnice(ByVal ZagID As Integer, ByVal ZaOtacID As Integer) As DataTable
        Return CitajTablicu(New CloudRM4.CloudRM4Client, "CloudRM4", Function(c, m)
                                                                        Dim ds As DataSet = CType(c, CloudRM4.CloudRM4Client).PopulateGridPrijenosniceSta(gFirmaGUID, ZagID, ZaOtacID, m)
                                                                        PrikaziPoruku(m)
                                                                        Return ds
                                                                    End Function, "PopulateGridStaPrijenosnice")
    End Function

    ''' <summary>
    ''' Lines of a work order: the service's DataSet as it comes (table 0 the lines, table 1 the
    ''' products, as RadniNalogForm reads them); an empty DataSet on a fault.
    ''' </summary>
    Friend Shared Function PopulateGridStaRN(ByVal ZagID As Integer, ByVal ZaOtacID As Integer) As DataSet
        Dim client As New CloudRM.CloudRMClient
        Dim WCFsuccess As Boolean = False
        Dim ds As New DataSet("Stavke")
        PripremiKlijenta(client, "CloudRM")
        Try
            Dim sMessage As String = ""
            ds = client.PopulateGridRNSta(gFirmaGUID, ZaOtacID, ZagID, sMessage)
            client.Close()
            WCFsuccess = True
            PrikaziPoruku(sMessage)
        Catch ex As Exception
            GlobalServiceMessage("classRMSta-PopulateGridStaRN", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
        End Try
        If ds Is Nothing Then ds = New DataSet("Stavke")
        Return ds
    End Function

    Friend Shared Function PopulateGridStaSerBr_Lokacije(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateGridStaSerBr_Lokacija(gFirmaGUID, ZagID, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateGridStaSerBr_Lokacije")
    End Function

    ''' <summary>Serial-number locations over two headers: OtacZagID (the source) and ZagID.</summary>
    Friend Shared Function PopulateGridStaSerBr_LokacijeDvaZag(ByVal OtacZagID As Integer, ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateGridStaSerBr_LokacijaDvaZag(gFirmaGUID, OtacZagID, ZagID, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateGridStaSerBr_LokacijeDvaZag")
    End Function

    Friend Shared Function PopulateGridStaSerBr_Rokovi(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateGridStaSerBr_Rokovi(gFirmaGUID, ZagID, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateGridStaSerBr_Rokovi")
    End Function

    Friend Shared Function PopulateGridStaSerBr_RokoviDvaZag(ByVal OtacZagID As Integer, ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateGridStaSerBr_RokoviDvaZag(gFirmaGUID, OtacZagID, ZagID, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateGridStaSerBr_RokoviDvaZag")
    End Function

    ''' <summary>Dependent costs of a calculation (run on a pool thread by KalkulacijeForm).</summary>
    Friend Shared Function Artikal_ZavisniTroskoviKalk(ByVal KazID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Return CType(c, CloudRM.CloudRMClient).Artikal_ZavisniTroskoviNaKalkulaciji(gFirmaGUID, KazID, m)
                                                                  End Function, "Artikal_ZavisniTroskoviKalk")
    End Function

    ''' <summary>Stock differences of a warehouse on a day; GK is gK, as the inventory report passes it.</summary>
    Friend Shared Function FaktureStavke_InvRazlike_PopulateGrid(ByVal SkladID As Integer, ByVal NaDan As Date) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Return CType(c, CloudRM.CloudRMClient).FaktureStavke_InvRazlike_PopulateGrid(gFirmaGUID, SkladID, CShort(gK), NaDan)
                                                                  End Function, "FaktureStavke_InvRazlike_PopulateGrid")
    End Function

    ''' <summary>
    ''' Articles for revaluation on a warehouse; Opcija ("1" or "") goes to the service in its
    ''' message argument, as RevalorizacijaForm passes it.
    ''' </summary>
    Friend Shared Function Revalorizacija_PopulateGrid(ByVal Sklad As Short, ByVal Datum As Date, ByVal OdDat As Date, ByVal Opcija As String) As DataSet
        Dim client As New CloudRM5.CloudRM5Client
        Dim WCFsuccess As Boolean = False
        Dim ds As New DataSet("Revalorizacija")
        PripremiKlijenta(client, "CloudRM5")
        Try
            ds = client.Revalorizacija_PopulateGrid(gFirmaGUID, Sklad, Datum, OdDat, Opcija)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            GlobalServiceMessage("classRMSta-Revalorizacija_PopulateGrid", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
        End Try
        Return ds
    End Function

    ''' <summary>Saves a revaluation; an empty result means saved, any text is the error.</summary>
    Friend Shared Function Revalorizacija(ByVal ZagID As Integer, ByVal Sklad As Short, ByVal Datum As Date, ByVal DS As DataSet, ByVal isAllPrices As Short) As String
        Dim client As New CloudRM5.CloudRM5Client
        Dim WCFsuccess As Boolean = False
        Dim rezultat As String = ""
        PripremiKlijenta(client, "CloudRM5")
        Try
            rezultat = client.Revalorizacija(gFirmaGUID, Sklad, ZagID, Datum, DS, isAllPrices)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            rezultat = ex.Message
            GlobalServiceMessage("classRMSta-Revalorizacija", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
        End Try
        Return rezultat
    End Function

    ''' <summary>
    ''' Saves the serial numbers of a transfer (PolazniZag to DolazniZag); an empty result means
    ''' saved, any text is the error.
    ''' </summary>
    Friend Shared Function SerijskiSnimi_SamoPrijenosnice_DT(ByVal PolazniZag As Integer, ByVal DolazniZag As Integer, ByVal dtSerBr As DataTable, ByVal iTip As Byte) As String
        Dim client As New CloudRM.CloudRMClient
        Dim WCFsuccess As Boolean = False
        Dim rezultat As String = ""
        Dim ds As New DataSet("SerBr")
        ds.Tables.Add(dtSerBr.Copy())
        PripremiKlijenta(client, "CloudRM")
        Try
            rezultat = client.Serijski_Snimi_SamoPrijenosnice_DT(gFirmaGUID, ds, PolazniZag, DolazniZag, iTip)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            rezultat = ex.Message
            GlobalServiceMessage("classRMSta-SerijskiSnimi_SamoPrijenosnice_DT", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
            ds.Dispose()
        End Try
        Return rezultat
    End Function

    ''' <summary>
    ''' Lines of an inventory (VS is the warehouse kind). The service sends them as bytes, zipped
    ''' when IsZip says so.
    ''' </summary>
    Friend Shared Function PopulateGridStaInventure(ByVal ZagID As Integer, ByVal VS As Byte) As DataTable
        Return CitajTablicu(New CloudRMServisi2.CloudRMServisi2Client, "CloudRMServisi2", Function(c, m)
                                                                                           Dim IsZip As Boolean = False
                                                                                           Dim b As Byte() = CType(c, CloudRMServisi2.CloudRMServisi2Client).PopulateGridInventureStaByte(gFirmaGUID, ZagID, VS, IsZip, m)
                                                                                           PrikaziPoruku(m)
                                                                                           Return IzBajtova(b, IsZip)
                                                                                       End Function, "PopulateGridStaInventure")
    End Function

    ''' <summary>Lines of a price change; the callers give no warehouse kind, so VS 0 is sent.</summary>
    Friend Shared Function PopulateGridStaNivelacije(ByVal ZagID As Integer) As DataTable
        Return CitajTablicu(New CloudRMServisi2.CloudRMServisi2Client, "CloudRMServisi2", Function(c, m)
                                                                                           Dim IsZip As Boolean = False
                                                                                           Dim b As Byte() = CType(c, CloudRMServisi2.CloudRMServisi2Client).PopulateGridNivelacijeStaByte(gFirmaGUID, ZagID, 0, IsZip, m)
                                                                                           PrikaziPoruku(m)
                                                                                           Return IzBajtova(b, IsZip)
                                                                                       End Function, "PopulateGridStaNivelacije")
    End Function

    Private Shared Function IzBajtova(ByVal b As Byte(), ByVal IsZip As Boolean) As DataSet
        Dim ds As New DataSet("Stavke")
        If b Is Nothing Then Return ds
        Dim memStr As New System.IO.MemoryStream(b)
        If IsZip Then
            ' The zip holds the DataSet's XML; it is read from the first entry without a temp file.
            Dim zip As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(memStr)
            If zip.GetNextEntry() IsNot Nothing Then ds.ReadXml(zip)
            zip.Dispose()
        Else
            ds.ReadXml(memStr)
        End If
        memStr.Dispose()
        Return ds
    End Function

    ' For the stock queries run on a thread: the form that gets the answer and what it asked for.
    Private _clientApp As Windows.Forms.Form
    Private _Akcija As String = String.Empty
    Private _ImeForme As String = String.Empty

    ''' <summary>
    ''' For the queries run on a thread; Akcija names the query ("StanjaPoSkladistima" answers to
    ''' the form's PopulateStanjaArtiklaCallBack(table, message)).
    ''' </summary>
    Sub New(ByVal ClientApp As Windows.Forms.Form, ByVal Akcija As String, ByVal ImeForme As String)
        _clientApp = ClientApp
        _Akcija = Akcija
        _ImeForme = ImeForme
    End Sub

    ''' <summary>Gives the table and the message to the form's callback on the form's thread.</summary>
    Private Sub Javi(ByVal Callback As String, ByVal dt As DataTable, ByVal sMsg As String)
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        If dt Is Nothing Then dt = New DataTable("Stanja")
        ' The forms declare their callbacks Friend, which a late-bound call does not reach.
        Dim metoda = _clientApp.GetType().GetMethod(Callback, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        _clientApp.Invoke(New MethodInvoker(Sub() metoda.Invoke(_clientApp, New Object() {dt, NullToPrazno(sMsg)})))
    End Sub

    ''' <summary>
    ''' Stock and value of the article P03_RMS_SIFRA in one warehouse on P40_RMS_DATUM_VRIJEME, to
    ''' the form's PopulateStanjaArtiklaCallBack.
    ''' </summary>
    Friend Sub StanjeSaldoArtiklaNaSkladistuAsync(ByVal Skladiste As Object, ByVal VS As Object)
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = String.Empty
        Dim client As New CloudRMServisi.CloudRMServisiClient
        PripremiKlijenta(client, "CloudRMServisi")
        Try
            dt = client.StanjeSaldoArtiklaNaSkladistu(P40_RMS_DATUM_VRIJEME, gFirmaGUID, P03_RMS_SIFRA, CShort(Skladiste), CByte(VS), sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = ex.Message
        End Try
        Javi("PopulateStanjaArtiklaCallBack", dt, sOdgovor)
    End Sub

    ''' <summary>
    ''' Loads a line together with the line it was made from (OtacStaID, e.g. the source line of a
    ''' transfer): the service's table comes back and its first row fills this instance.
    ''' </summary>
    Friend Function LoadDva(ByVal StaID As Integer, ByVal OtacStaID As Integer) As DataTable
        Dim dt As New DataTable("Stavke")
        Dim client As New CloudRM.CloudRMClient
        Dim WCFsuccess As Boolean = False
        PripremiKlijenta(client, "CloudRM")
        Try
            Dim sMessage As String = ""
            dt = client.LoadStaDva(gFirmaGUID, OtacStaID, StaID, sMessage)
            client.Close()
            WCFsuccess = True
            PrikaziPoruku(sMessage)
        Catch ex As Exception
            GlobalServiceMessage("classRMSta-LoadDva", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
        End Try
        If dt Is Nothing Then dt = New DataTable("Stavke")
        If dt.Rows.Count > 0 Then PopuniIzReda(dt.Rows(0))
        Return dt
    End Function

    ''' <summary>Deletes one line of a transfer on the service.</summary>
    Friend Shared Sub DeletePrijenosnicaStavka(ByVal StaID As Integer)
        Dim client As New CloudRM.CloudRMClient
        Dim WCFsuccess As Boolean = False
        PripremiKlijenta(client, "CloudRM")
        Try
            client.DeleteStaPri(gFirmaGUID, StaID)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            GlobalServiceMessage("classRMSta-DeletePrijenosnicaStavka", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the serial numbers of the documents listed in Zags ("120" or "120,95"); an empty
    ''' result means saved, any text is the error.
    ''' </summary>
    Friend Shared Function SerijskiSnimi_DT_ZagID(ByVal Zags As String, ByVal dtSerBr As DataTable, ByVal iTip As Byte) As String
        Dim client As New CloudRM.CloudRMClient
        Dim WCFsuccess As Boolean = False
        Dim rezultat As String = ""
        Dim ds As New DataSet("SerBr")
        ds.Tables.Add(dtSerBr.Copy())
        PripremiKlijenta(client, "CloudRM")
        Try
            rezultat = client.Serijski_Snimi_DT_ZagID(gFirmaGUID, Zags, ds, iTip)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            rezultat = ex.Message
            GlobalServiceMessage("classRMSta-SerijskiSnimi_DT_ZagID", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
            ds.Dispose()
        End Try
        Return rezultat
    End Function

    ''' <summary>Gives the DataSet and the message to the form's callback on the form's thread.</summary>
    Private Sub JaviDS(ByVal Callback As String, ByVal ds As DataSet, ByVal sMsg As String)
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        If ds Is Nothing Then ds = New DataSet("SerBr")
        ' The forms declare their callbacks Friend, which a late-bound call does not reach.
        Dim metoda = _clientApp.GetType().GetMethod(Callback, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        _clientApp.Invoke(New MethodInvoker(Sub() metoda.Invoke(_clientApp, New Object() {ds, NullToPrazno(sMsg)})))
    End Sub

    ''' <summary>
    ''' The serial numbers for the fields set by the form: P03 article, P01 line, P02 document,
    ''' P37 kind of record (iNacin), P40 day, P38 0 incoming / 1 outgoing, P34 warehouse (or the
    ''' contract approval for UCD records); to the form's PopulateSerijskeBrojeveNaStavciCallBack.
    ''' </summary>
    Private Sub PregledSerijskih()
        Dim ds As DataSet = Nothing
        Dim sMessage As String = String.Empty
        Dim client As New CloudRM.CloudRMClient
        PripremiKlijenta(client, "CloudRM")
        Try
            ds = client.PregledSerijskihBrojeva(gFirmaGUID, P03_RMS_SIFRA, P01_RMS_ID, P02_RMZ_ID, CByte(P37_RMS_STATUS), P40_RMS_DATUM_VRIJEME,
                                                CByte(P38_RMS_OTACID), P34_RMS_POS_PRINTORDER, sMessage)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sMessage = ex.Message
        End Try
        JaviDS("PopulateSerijskeBrojeveNaStavciCallBack", ds, sMessage)
    End Sub

    ''' <summary>Serial numbers of the line being edited (run on a thread), see PregledSerijskih.</summary>
    Friend Sub SerijskiBrojeviPoStavciAsync()
        PregledSerijskih()
    End Sub

    ''' <summary>Serial numbers and their locations for a whole document (run on a thread), see PregledSerijskih.</summary>
    Friend Sub SerijskiBrojevi_LokacijePoDokumentuAsync()
        PregledSerijskih()
    End Sub

    ''' <summary>
    ''' Serial numbers for a transfer (run on a thread), the same fields as PregledSerijskih with
    ''' P34 the source warehouse; the service gives no message.
    ''' </summary>
    Friend Sub SerijskiBrojevi_ZbogPrijenosnicaASYNC()
        Dim ds As DataSet = Nothing
        Dim sMessage As String = String.Empty
        Dim client As New CloudRM.CloudRMClient
        PripremiKlijenta(client, "CloudRM")
        Try
            ds = client.PregledSerijskihBrojevaZaPrijenosnice(gFirmaGUID, P03_RMS_SIFRA, P01_RMS_ID, P02_RMZ_ID, CByte(P37_RMS_STATUS), P40_RMS_DATUM_VRIJEME,
                                                              CByte(P38_RMS_OTACID), CShort(P34_RMS_POS_PRINTORDER))
            client.Close()
        Catch ex As Exception
            client.Abort()
            sMessage = ex.Message
        End Try
        JaviDS("PopulateSerijskeBrojeveNaStavciCallBack", ds, sMessage)
    End Sub

End Class
