' Declares the client-side WCF contract for a second service, in which every operation appears
' three times: a synchronous method, and a Begin/End pair that AsyncPattern maps onto the same
' wire operation. A caller either calls the synchronous method, or calls Begin, which returns an
' IAsyncResult and later invokes the callback. In that case it must then call the matching End
' with that IAsyncResult to get the result or any exception. Every synchronous method carries
' XmlSerializerFormat, so XmlSerializer rather than the data-contract serializer shapes those
' messages. Results come back as Strings, DataSets or response wrapper objects, and no state is
' shared between calls.
Namespace CloudRMServisi7
    
    ''' <summary>
    ''' ConfigurationName links this contract to the client endpoint of the same name in
    ''' configuration. Regenerating the service reference rewrites this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi7.ICloudRMServisi7")>  _
    Public Interface ICloudRMServisi7
        
        ''' <summary>
        ''' XmlSerializerFormat makes this operation's request and response types map through their
        ''' public members and Xml attributes. SupportFaults:=true extends XmlSerializer to fault
        ''' details declared for the operation. PopulateZagRequeest is the request type's actual
        ''' name, and code referring to it must keep that spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/PopulateGridZagByte", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PopulateGridZagByteResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridZagByte(ByVal request As PopulateZagRequeest) As RobnoResponseByte
        
        ''' <summary>
        ''' AsyncPattern:=true pairs this method with EndPopulateGridZagByte by name. Both shapes
        ''' describe one wire operation, so these Action and ReplyAction strings must stay equal to
        ''' the synchronous method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/PopulateGridZagByte", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PopulateGridZagByteResponse")>  _
        Function BeginPopulateGridZagByte(ByVal request As PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no attribute; WCF finds them through the Begin name. Calling End
        ''' before completion waits for the reply, and any fault or communication error of the call
        ''' is thrown from here. Under the asynchronous pattern, End is called once for each Begin.
        ''' </summary>
        Function EndPopulateGridZagByte(ByVal result As System.IAsyncResult) As RobnoResponseByte
        
        ''' <summary>
        ''' LoadZag and LoadSta take this same PopulateStaRequest and return RobnoResponse, so a
        ''' change to either type affects all three operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PopulateGridStaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridSta(ByVal request As PopulateStaRequest) As RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PopulateGridStaResponse")>  _
        Function BeginPopulateGridSta(ByVal request As PopulateStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridSta(ByVal result As System.IAsyncResult) As RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/DajMiNoviBrojReversa", ReplyAction:="http://tempuri.org/ICloudRMServisi7/DajMiNoviBrojReversaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajMiNoviBrojReversa(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/DajMiNoviBrojReversa", ReplyAction:="http://tempuri.org/ICloudRMServisi7/DajMiNoviBrojReversaResponse")>  _
        Function BeginDajMiNoviBrojReversa(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDajMiNoviBrojReversa(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/LoadZag", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LoadZagResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadZag(ByVal request As PopulateStaRequest) As RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/LoadZag", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LoadZagResponse")>  _
        Function BeginLoadZag(ByVal request As PopulateStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLoadZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/LoadSta", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LoadStaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadSta(ByVal request As PopulateStaRequest) As RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/LoadSta", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LoadStaResponse")>  _
        Function BeginLoadSta(ByVal request As PopulateStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLoadSta(ByVal result As System.IAsyncResult) As RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/DeleteZag", ReplyAction:="http://tempuri.org/ICloudRMServisi7/DeleteZagResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteZag(ByVal FirmaID As String, ByVal iID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/DeleteZag", ReplyAction:="http://tempuri.org/ICloudRMServisi7/DeleteZagResponse")>  _
        Function BeginDeleteZag(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDeleteZag(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/DeleteSta", ReplyAction:="http://tempuri.org/ICloudRMServisi7/DeleteStaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSta(ByVal FirmaID As String, ByVal iID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/DeleteSta", ReplyAction:="http://tempuri.org/ICloudRMServisi7/DeleteStaResponse")>  _
        Function BeginDeleteSta(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDeleteSta(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/PrintRevers", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PrintReversResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintRevers(ByVal FirmaID As String, ByVal iID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/PrintRevers", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PrintReversResponse")>  _
        Function BeginPrintRevers(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPrintRevers(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/PopulateCBOGodina", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PopulateCBOGodinaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/PopulateCBOGodina", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PopulateCBOGodinaResponse")>  _
        Function BeginPopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateCBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/Reversi_Zakljuci", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Reversi_ZakljuciResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub Reversi_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/Reversi_Zakljuci", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Reversi_ZakljuciResponse")>  _
        Function BeginReversi_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns nothing, but the caller must still call it to learn that the operation finished
        ''' and to receive any exception.
        ''' </summary>
        Sub EndReversi_Zakljuci(ByVal result As System.IAsyncResult)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/Reversi_MRU", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Reversi_MRUResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Reversi_MRU(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/Reversi_MRU", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Reversi_MRUResponse")>  _
        Function BeginReversi_MRU(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReversi_MRU(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/UgovoriKupacaDobav_MRU", ReplyAction:="http://tempuri.org/ICloudRMServisi7/UgovoriKupacaDobav_MRUResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UgovoriKupacaDobav_MRU(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/UgovoriKupacaDobav_MRU", ReplyAction:="http://tempuri.org/ICloudRMServisi7/UgovoriKupacaDobav_MRUResponse")>  _
        Function BeginUgovoriKupacaDobav_MRU(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriKupacaDobav_MRU(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagement", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagementResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LyonessPopulateGridManagement(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagement", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagementResponse")>  _
        Function BeginLyonessPopulateGridManagement(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLyonessPopulateGridManagement(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagementSve", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagementSveResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LyonessPopulateGridManagementSve(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagementSve", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessPopulateGridManagementSveResponse")>  _
        Function BeginLyonessPopulateGridManagementSve(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLyonessPopulateGridManagementSve(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/LyonessSlanjePodataka", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessSlanjePodatakaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LyonessSlanjePodataka(ByVal request As LyonessReq) As LyonessResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/LyonessSlanjePodataka", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessSlanjePodatakaResponse")>  _
        Function BeginLyonessSlanjePodataka(ByVal request As LyonessReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLyonessSlanjePodataka(ByVal result As System.IAsyncResult) As LyonessResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/LyonessVratiOriginalBrojRacunaZaStorno", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessVratiOriginalBrojRacunaZaStornoResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LyonessVratiOriginalBrojRacunaZaStorno(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal BF As String, ByVal Segment As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/LyonessVratiOriginalBrojRacunaZaStorno", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessVratiOriginalBrojRacunaZaStornoResponse")>  _
        Function BeginLyonessVratiOriginalBrojRacunaZaStorno(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal BF As String, ByVal Segment As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLyonessVratiOriginalBrojRacunaZaStorno(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/LyonessOznaciUpravoPrenesenuFakturu", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessOznaciUpravoPrenesenuFakturuResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub LyonessOznaciUpravoPrenesenuFakturu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal stvarniDatumSlanja As Date, ByVal dobijeniBrojRacuna As String, ByVal segmenT As Short, ByVal isStorno As Boolean)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/LyonessOznaciUpravoPrenesenuFakturu", ReplyAction:="http://tempuri.org/ICloudRMServisi7/LyonessOznaciUpravoPrenesenuFakturuResponse")>  _
        Function BeginLyonessOznaciUpravoPrenesenuFakturu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal stvarniDatumSlanja As Date, ByVal dobijeniBrojRacuna As String, ByVal segmenT As Short, ByVal isStorno As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndLyonessOznaciUpravoPrenesenuFakturu(ByVal result As System.IAsyncResult)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/ImportKalkulacija_CloudFaktura", ReplyAction:="http://tempuri.org/ICloudRMServisi7/ImportKalkulacija_CloudFakturaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportKalkulacija_CloudFaktura(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/ImportKalkulacija_CloudFaktura", ReplyAction:="http://tempuri.org/ICloudRMServisi7/ImportKalkulacija_CloudFakturaResponse")>  _
        Function BeginImportKalkulacija_CloudFaktura(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportKalkulacija_CloudFaktura(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/Narudzbe_KontrolniSaCentralnimSkladistem", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Narudzbe_KontrolniSaCentralnimSkladistemResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Narudzbe_KontrolniSaCentralnimSkladistem(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaDobavljaca As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal DaniKratki As Integer, ByVal CentralnoSkladiste As Short, ByVal nacinObrade As Short, ByRef sMsg As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/Narudzbe_KontrolniSaCentralnimSkladistem", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Narudzbe_KontrolniSaCentralnimSkladistemResponse")>  _
        Function BeginNarudzbe_KontrolniSaCentralnimSkladistem(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaDobavljaca As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal DaniKratki As Integer, ByVal CentralnoSkladiste As Short, ByVal nacinObrade As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sMsg comes before the IAsyncResult, as the asynchronous pattern requires for ByRef
        ''' parameters. After End returns, the caller's sMsg variable holds the reply's value.
        ''' </summary>
        Function EndNarudzbe_KontrolniSaCentralnimSkladistem(ByRef sMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/Nivelacija_Copy", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Nivelacija_CopyResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Nivelacija_Copy(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal VS As Integer, ByVal DSSklad As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/Nivelacija_Copy", ReplyAction:="http://tempuri.org/ICloudRMServisi7/Nivelacija_CopyResponse")>  _
        Function BeginNivelacija_Copy(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal VS As Integer, ByVal DSSklad As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndNivelacija_Copy(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/AL_Kontrola_Robno", ReplyAction:="http://tempuri.org/ICloudRMServisi7/AL_Kontrola_RobnoResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AL_Kontrola_Robno(ByVal FirmaID As String, ByVal Datum As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/AL_Kontrola_Robno", ReplyAction:="http://tempuri.org/ICloudRMServisi7/AL_Kontrola_RobnoResponse")>  _
        Function BeginAL_Kontrola_Robno(ByVal FirmaID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAL_Kontrola_Robno(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/NarOdUg_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi7/NarOdUg_PopulateGridResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarOdUg_PopulateGrid(ByVal FirmaID As String, ByVal UG_ID As Integer, ByVal isKupac As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/NarOdUg_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi7/NarOdUg_PopulateGridResponse")>  _
        Function BeginNarOdUg_PopulateGrid(ByVal FirmaID As String, ByVal UG_ID As Integer, ByVal isKupac As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndNarOdUg_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/NarOdUg_Snimi", ReplyAction:="http://tempuri.org/ICloudRMServisi7/NarOdUg_SnimiResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarOdUg_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Integer, ByVal VD As Integer, ByVal DS As System.Data.DataSet, ByVal isKupac As Short, ByVal isUSistemuPDV As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/NarOdUg_Snimi", ReplyAction:="http://tempuri.org/ICloudRMServisi7/NarOdUg_SnimiResponse")>  _
        Function BeginNarOdUg_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Integer, ByVal VD As Integer, ByVal DS As System.Data.DataSet, ByVal isKupac As Short, ByVal isUSistemuPDV As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndNarOdUg_Snimi(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi7/PromjeniStatusPredracuna", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PromjeniStatusPredracunaResponse"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PromjeniStatusPredracuna(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal status As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi7/PromjeniStatusPredracuna", ReplyAction:="http://tempuri.org/ICloudRMServisi7/PromjeniStatusPredracunaResponse")>  _
        Function BeginPromjeniStatusPredracuna(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Like every End method, it waits for or retrieves the reply of its Begin call and throws
        ''' any exception of that call.
        ''' </summary>
        Function EndPromjeniStatusPredracuna(ByVal result As System.IAsyncResult) As String
        
    End Interface
    
End Namespace
