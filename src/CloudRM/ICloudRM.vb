' Declares the WCF service contract the client uses to call a remote service. It covers grid and
' report DataSets, saves, deletions, duplicate checks and document numbering, and most operations
' take a FirmaID or Firma string first. Operations appear as a synchronous method plus a Begin/End
' pair that shares its Action and ReplyAction, and the synchronous declarations send their bodies
' through XmlSerializer. Data goes out as plain parameters, whole DataSets or request objects, and
' comes back as a return value, ByRef outputs or a thrown fault. The asynchronous pair must run in
' order: Begin sends, then End takes Begin's IAsyncResult, waits, fills the ByRef outputs and
' rethrows errors. OznaciAvansnuFakturuStorniranom and Fakture_UbaciBF are one-way and get no
' reply at all.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    ''' <summary>
    ''' ConfigurationName, not the interface name, is what the client endpoint's contract attribute
    ''' in the application configuration must name. Renaming the interface leaves endpoints bound;
    ''' editing this string breaks them. The attribute marks the contract as generated from the
    ''' service's metadata, so a change made only here is never seen by the server.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRM.ICloudRM")>  _
    Public Interface ICloudRM
        
        ''' <summary>
        ''' Each operation is dispatched on its Action and answered with its ReplyAction; both must
        ''' match the service character for character. XmlSerializerFormat sends parameters through
        ''' XmlSerializer. Each parameter name becomes an XML element name, matched
        ''' case-sensitively, and the method name becomes the request wrapper element, with
        ''' "Response" appended for the reply. Renaming a method or parameter therefore changes the
        ''' message even though the Action stays the same. SupportFaults makes declared faults go
        ''' through XmlSerializer too. The service's value for a ByRef parameter such as sMessage is
        ''' written back into the caller's variable when the call returns. If the caller passes a
        ''' literal or other non-variable expression, Visual Basic discards that value silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintReports_Labele", ReplyAction:="http://tempuri.org/ICloudRM/PrintReports_LabeleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintReports_Labele(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' AsyncPattern pairs this method with EndPrintReports_Labele by name. Both carry the same
        ''' Action as the synchronous method, so all three describe one operation on the wire and
        ''' must change together. ByRef sMessage here carries only the outgoing value: Begin returns
        ''' before any reply exists, so the service's sMessage arrives through End, never in the
        ''' variable passed here. The callback may run on a thread other than the Windows Forms UI
        ''' thread and can also run before Begin returns, when the call completes synchronously.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintReports_Labele", ReplyAction:="http://tempuri.org/ICloudRM/PrintReports_LabeleResponse")>  _
        Function BeginPrintReports_Labele(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End must be called exactly once with the IAsyncResult from the matching Begin. It blocks
        ''' until the reply arrives, fills sMessage and rethrows any fault, timeout or communication
        ''' error. An unanswered call is reported nowhere else. The async pattern requires ByRef and
        ''' out parameters first, in declaration order, and the IAsyncResult last.
        ''' </summary>
        Function EndPrintReports_Labele(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Only ZagID identifies the order, and the DataSet and sMessage both come from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Narudzba_Excel", ReplyAction:="http://tempuri.org/ICloudRM/Narudzba_ExcelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Narudzba_Excel(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends FirmaID, ZagID and the current sMessage under the Narudzba_Excel Action. The
        ''' caller's variable is left unchanged, and the reply's DataSet and text can be read only
        ''' through EndNarudzba_Excel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Narudzba_Excel", ReplyAction:="http://tempuri.org/ICloudRM/Narudzba_ExcelResponse")>  _
        Function BeginNarudzba_Excel(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Waits for the Narudzba_Excel reply, returns its DataSet and writes the reply text into
        ''' sMessage. A fault or timeout from the call is thrown here, not from BeginNarudzba_Excel.
        ''' </summary>
        Function EndNarudzba_Excel(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Unlike the operations with sMessage, this one has no text channel back. The Integer
        ''' result and faults are the only ways the service can report an outcome. DS is serialized
        ''' in full with its schema, and a large DataSet can exceed the binding's message size quota
        ''' and be rejected before the service sees it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Rok_Snimi", ReplyAction:="http://tempuri.org/ICloudRM/Rok_SnimiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rok_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet) As Integer
        
        ''' <summary>
        ''' Only Firma and DS are sent. Rok_Snimi has no text output, so EndRok_Snimi's Integer or
        ''' exception is the only outcome the callback can reach.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Rok_Snimi", ReplyAction:="http://tempuri.org/ICloudRM/Rok_SnimiResponse")>  _
        Function BeginRok_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer from the Rok_Snimi reply. A fault raised by the service is thrown
        ''' from this call, since no sMessage exists to carry detail.
        ''' </summary>
        Function EndRok_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' xSortirano is forwarded unchanged, and sMessage comes back with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintZaostaci", ReplyAction:="http://tempuri.org/ICloudRM/PrintZaostaciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintZaostaci(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' FazID, xSortirano and sMessage go out as the PrintZaostaci request. The service's
        ''' returned text reaches the caller only through EndPrintZaostaci's sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintZaostaci", ReplyAction:="http://tempuri.org/ICloudRM/PrintZaostaciResponse")>  _
        Function BeginPrintZaostaci(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the PrintZaostaci DataSet and overwrites sMessage with the reply's text. The
        ''' IAsyncResult must come from BeginPrintZaostaci, not from another operation's Begin.
        ''' </summary>
        Function EndPrintZaostaci(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Seventeen positional parameters with several of the same type: Ulaz and Izlaz are both
        ''' Decimal, and Sklad, Garancija, VD and Tip are all Short. Swapping two of them compiles
        ''' and sends wrong values, so named arguments are the guard. Under Option Strict an Integer
        ''' argument needs an explicit conversion to Short, and that conversion throws
        ''' OverflowException outside -32768 to 32767; 40000 fails. DatDok and Rok are non-nullable
        ''' Dates, so Nothing arrives at the service as 1/1/0001 and this contract has no way to
        ''' send "no date".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/SerijskiSingleSave", ReplyAction:="http://tempuri.org/ICloudRM/SerijskiSingleSaveResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SerijskiSingleSave(ByVal FirmaID As String, ByVal ID As Integer, ByVal StaID As Integer, ByVal Sifra As String, ByVal SerBr As String, ByVal Sklad As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal Ulaz As Decimal, ByVal Izlaz As Decimal, ByVal Garancija As Short, ByVal VD As Short, ByVal ZagID As Integer, ByVal Tip As Short, ByVal CT As String, ByVal Rok As Date, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Same argument order as the synchronous SerijskiSingleSave; sMessage here is input only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/SerijskiSingleSave", ReplyAction:="http://tempuri.org/ICloudRM/SerijskiSingleSaveResponse")>  _
        Function BeginSerijskiSingleSave(ByVal FirmaID As String, ByVal ID As Integer, ByVal StaID As Integer, ByVal Sifra As String, ByVal SerBr As String, ByVal Sklad As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal Ulaz As Decimal, ByVal Izlaz As Decimal, ByVal Garancija As Short, ByVal VD As Short, ByVal ZagID As Integer, ByVal Tip As Short, ByVal CT As String, ByVal Rok As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The Integer result and sMessage both come from the reply, delivered only here.
        ''' </summary>
        Function EndSerijskiSingleSave(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Returns only an Integer and takes no sMessage, so any detail beyond that number comes
        ''' back as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/SerijskiSingleBrisi", ReplyAction:="http://tempuri.org/ICloudRM/SerijskiSingleBrisiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SerijskiSingleBrisi(ByVal FirmaID As String, ByVal ID As Integer) As Integer
        
        ''' <summary>
        ''' Sends only FirmaID and ID. The Integer result, and any fault the service raises, surface
        ''' in EndSerijskiSingleBrisi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/SerijskiSingleBrisi", ReplyAction:="http://tempuri.org/ICloudRM/SerijskiSingleBrisiResponse")>  _
        Function BeginSerijskiSingleBrisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer from the SerijskiSingleBrisi reply. Calling it blocks the current
        ''' thread until the reply arrives or the binding's send timeout expires.
        ''' </summary>
        Function EndSerijskiSingleBrisi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Same shape as Narudzba_Excel; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/OL_Pecat", ReplyAction:="http://tempuri.org/ICloudRM/OL_PecatResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function OL_Pecat(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same request shape as BeginNarudzba_Excel but routed by the OL_Pecat Action. The
        ''' sMessage passed here is sent but never updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/OL_Pecat", ReplyAction:="http://tempuri.org/ICloudRM/OL_PecatResponse")>  _
        Function BeginOL_Pecat(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the OL_Pecat DataSet and fills sMessage from the reply. Both outputs are set
        ''' together when this call completes.
        ''' </summary>
        Function EndOL_Pecat(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' VD is an Integer here while VS is a Short, and a Short value widens to Integer
        ''' implicitly but not the reverse. userid is a Guid value type. Datum and DPO cannot be
        ''' Nothing; Nothing sends 1/1/0001.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaServisa", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaServisaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_IzRadnihNalogaServisa(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal VD As Integer, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Argument order follows the synchronous operation. Datum and DPO are both Dates, and
        ''' Kupac, ObrJed and Val are all Strings, so a positional slip compiles. The Integer and
        ''' the reply's sMessage come back through the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaServisa", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaServisaResponse")>  _
        Function BeginFakture_IzRadnihNalogaServisa(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal VD As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer and writes the service's text into sMessage. Faults, timeouts and
        ''' communication errors from the whole call are rethrown here.
        ''' </summary>
        Function EndFakture_IzRadnihNalogaServisa(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Inputs travel in a RobnoPopulateRequest, and the same request type serves several
        ''' PopulateGrid operations; the Action decides which grid the service fills.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaPrijenosnice", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaPrijenosniceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridDnevnihFakturaZaPrijenosnice(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' The RobnoPopulateRequest object is the whole input. No ByRef output exists, so nothing
        ''' in the caller's variables changes until EndPopulateGridDnevnihFakturaZaPrijenosnice
        ''' returns the RobnoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaPrijenosnice", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaPrijenosniceResponse")>  _
        Function BeginPopulateGridDnevnihFakturaZaPrijenosnice(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for the Prijenosnice grid request. Any fault the service
        ''' raises for this Action is thrown from here.
        ''' </summary>
        Function EndPopulateGridDnevnihFakturaZaPrijenosnice(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes the same RobnoPopulateRequest type and returns the same RobnoResponse type as
        ''' PopulateGridDnevnihFakturaZaPrijenosnice. Identical call code therefore compiles against
        ''' both, and only the Action decides which result the service builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaKalkulacije", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaKalkulacijeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridDnevnihFakturaZaKalkulacije(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the Kalkulacije grid request. The request object is the only argument besides the
        ''' callback and state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaKalkulacije", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaKalkulacijeResponse")>  _
        Function BeginPopulateGridDnevnihFakturaZaKalkulacije(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Blocks until the Kalkulacije reply arrives and returns its RobnoResponse. Pairing it
        ''' with an IAsyncResult from the Prijenosnice Begin method is not a valid call.
        ''' </summary>
        Function EndPopulateGridDnevnihFakturaZaKalkulacije(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' SkladID is an Integer while VS is a Short. SpojiKol is a single Boolean, and DatDok
        ''' cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_IzPrijenosnica", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzPrijenosnicaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_IzPrijenosnica(ByVal Firma As String, ByVal xNizPRI As String, ByVal Kupac As String, ByVal FazID As Integer, ByVal DatDok As Date, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal SkladID As Integer, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' FazID and SkladID are both Integers here, so swapping them compiles. The sMessage
        ''' supplied here is outgoing only, and the reply value arrives through
        ''' EndFakture_IzPrijenosnica.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_IzPrijenosnica", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzPrijenosnicaResponse")>  _
        Function BeginFakture_IzPrijenosnica(ByVal Firma As String, ByVal xNizPRI As String, ByVal Kupac As String, ByVal FazID As Integer, ByVal DatDok As Date, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal SkladID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer from Fakture_IzPrijenosnica and fills sMessage. These two values are
        ''' the reply's whole content.
        ''' </summary>
        Function EndFakture_IzPrijenosnica(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' The returned text comes back in sOdgovor rather than sMessage. The element name differs
        ''' from the other report operations, and code that copies handling from them must read this
        ''' parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_TopArtikli", ReplyAction:="http://tempuri.org/ICloudRM/Report_TopArtikliResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_TopArtikli(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat and DoDat are adjacent Dates, and Vrsta and VS are adjacent Shorts, so positional
        ''' swaps compile. sOdgovor here is only sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_TopArtikli", ReplyAction:="http://tempuri.org/ICloudRM/Report_TopArtikliResponse")>  _
        Function BeginReport_TopArtikli(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sOdgovor, not sMessage, is the output filled from the reply.
        ''' </summary>
        Function EndReport_TopArtikli(ByRef sOdgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The operation name is sent as the wrapper element, so its spelling must match the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/NaruzbeDob_DonesiNC", ReplyAction:="http://tempuri.org/ICloudRM/NaruzbeDob_DonesiNCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NaruzbeDob_DonesiNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer) As String
        
        ''' <summary>
        ''' ZagID and SkladID are adjacent Integers, so swapping them compiles. The String result is
        ''' available only from EndNaruzbeDob_DonesiNC.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/NaruzbeDob_DonesiNC", ReplyAction:="http://tempuri.org/ICloudRM/NaruzbeDob_DonesiNCResponse")>  _
        Function BeginNaruzbeDob_DonesiNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the reply's String. No ByRef parameter exists, so that String and a possible
        ''' exception are the whole outcome.
        ''' </summary>
        Function EndNaruzbeDob_DonesiNC(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isHronoloski and isBezPreracuna are adjacent Booleans, so a positional swap is not
        ''' caught by the compiler. DatumFakture cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_PopulateGrid(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal isBezPreracuna As Boolean) As System.Data.DataSet
        
        ''' <summary>
        ''' Carries the seven Fakture_OP_PopulateGrid inputs in the same order, including the two
        ''' adjacent Booleans. The grid DataSet is delivered only by the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_PopulateGridResponse")>  _
        Function BeginFakture_OP_PopulateGrid(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal isBezPreracuna As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet read from the reply, with whatever tables and schema the service
        ''' wrote into it.
        ''' </summary>
        Function EndFakture_OP_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' VPV, MPV and PDV are adjacent Decimals, so a positional swap compiles silently. BrojRata
        ''' is an Integer and PDVuPrvojRati a Short; a larger Integer holding the latter needs an
        ''' explicit, overflow-checked conversion under Option Strict.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_Kreiraj", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_KreirajResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_Kreiraj(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojRata As Integer, ByVal DatumPrveRate As Date, ByVal PDVuPrvojRati As Short, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean) As String
        
        ''' <summary>
        ''' Same twelve inputs as Fakture_OP_Kreiraj. DatumPrveRate and DatumFakture are both Dates,
        ''' and BrojFakture and PartnerID both Strings, so those pairs also compile when swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_Kreiraj", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_KreirajResponse")>  _
        Function BeginFakture_OP_Kreiraj(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojRata As Integer, ByVal DatumPrveRate As Date, ByVal PDVuPrvojRati As Short, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the Fakture_OP_Kreiraj reply. Apart from a thrown fault, there
        ''' is no other output channel.
        ''' </summary>
        Function EndFakture_OP_Kreiraj(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' This operation and Fakture_OP_Zatvori_Hronoloski have identical parameter lists and
        ''' return types. Calling the wrong one compiles and runs; only the Action decides which
        ''' service operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_PoRacunu", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_PoRacunuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_Zatvori_PoRacunu(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String) As String
        
        ''' <summary>
        ''' Fakture_OP_Zatvori_Hronoloski has the same Begin signature, so the Begin method chosen
        ''' is what fixes the Action. The result must be read with EndFakture_OP_Zatvori_PoRacunu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_PoRacunu", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_PoRacunuResponse")>  _
        Function BeginFakture_OP_Zatvori_PoRacunu(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply for the PoRacunu Action. Passing an IAsyncResult begun by the
        ''' Hronoloski variant is not a valid pairing.
        ''' </summary>
        Function EndFakture_OP_Zatvori_PoRacunu(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as Fakture_OP_Zatvori_PoRacunu; the Action is the only thing that tells
        ''' them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_Hronoloski", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_HronoloskiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_Zatvori_Hronoloski(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String) As String
        
        ''' <summary>
        ''' Starts the Hronoloski variant. Its inputs cannot be told apart from a PoRacunu call, so
        ''' only the method name chosen here routes the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_Hronoloski", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_Zatvori_HronoloskiResponse")>  _
        Function BeginFakture_OP_Zatvori_Hronoloski(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply begun by BeginFakture_OP_Zatvori_Hronoloski and rethrows any
        ''' error from that call.
        ''' </summary>
        Function EndFakture_OP_Zatvori_Hronoloski(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Every value after RMZ_ID is ByRef, so the call sends the caller's current values and
        ''' overwrites all eight variables with the service's values. Callers must pass variables
        ''' for each, even those used only as outputs. DatumFakture and the three Decimals are value
        ''' types, so they always carry some value outward; a Date left as Nothing is sent as
        ''' 1/1/0001.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_Report", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_Report(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByRef BrojFakture As String, ByRef DatumFakture As Date, ByRef Partner As String, ByRef VPV As Decimal, ByRef MPV As Decimal, ByRef PDV As Decimal, ByRef Primalac As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' None of the eight ByRef arguments is updated by Begin. They are sent as input, and the
        ''' service's values come back only through EndFakture_OP_Report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_Report", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_ReportResponse")>  _
        Function BeginFakture_OP_Report(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByRef BrojFakture As String, ByRef DatumFakture As Date, ByRef Partner As String, ByRef VPV As Decimal, ByRef MPV As Decimal, ByRef PDV As Decimal, ByRef Primalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The ByRef parameters are listed in the same order as in the synchronous method, before
        ''' result, as the async pattern requires. Swapping two same-typed ones here, such as VPV
        ''' and MPV, compiles and silently crosses the values.
        ''' </summary>
        Function EndFakture_OP_Report(ByRef BrojFakture As String, ByRef DatumFakture As Date, ByRef Partner As String, ByRef VPV As Decimal, ByRef MPV As Decimal, ByRef PDV As Decimal, ByRef Primalac As String, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat and DoDat_StanjeNaDan are adjacent Dates; isSamoHronoloski is a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_Manager", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_ManagerResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_Manager(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal isSamoHronoloski As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat, DoDat_StanjeNaDan and isSamoHronoloski go out with the current sMessage. The
        ''' reply's DataSet and text come through EndFakture_OP_Manager.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_Manager", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_ManagerResponse")>  _
        Function BeginFakture_OP_Manager(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal isSamoHronoloski As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and replaces sMessage with the text from the Fakture_OP_Manager
        ''' reply.
        ''' </summary>
        Function EndFakture_OP_Manager(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only FirmaID and RMZ_ID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_Obrisi", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_ObrisiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_Obrisi(ByVal FirmaID As String, ByVal RMZ_ID As Integer) As String
        
        ''' <summary>
        ''' Sends only FirmaID and RMZ_ID. The String outcome waits in EndFakture_OP_Obrisi, so a
        ''' caller that never ends the call never sees it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_Obrisi", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_ObrisiResponse")>  _
        Function BeginFakture_OP_Obrisi(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the Fakture_OP_Obrisi reply; a service fault is thrown here
        ''' instead.
        ''' </summary>
        Function EndFakture_OP_Obrisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagIDs is one String here, while DeleteZagFakt takes a single Integer ZagID. How several
        ''' identifiers are packed into that string is set by the service, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DeleteZagFaktVise", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagFaktViseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteZagFaktVise(ByVal FirmaID As String, ByVal ZagIDs As String, ByVal bImaDDC As Boolean) As String
        
        ''' <summary>
        ''' ZagIDs is sent as one String element and bImaDDC as a Boolean. Nothing in this contract
        ''' splits, checks or counts the identifiers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DeleteZagFaktVise", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagFaktViseResponse")>  _
        Function BeginDeleteZagFaktVise(ByVal FirmaID As String, ByVal ZagIDs As String, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply to DeleteZagFaktVise, or throws the fault, timeout or
        ''' communication error of that call.
        ''' </summary>
        Function EndDeleteZagFaktVise(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same as Fakture_OP_Manager without the Boolean flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_OP_Manager_Fakture", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_Manager_FaktureResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_OP_Manager_Fakture(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same dates as BeginFakture_OP_Manager but without isSamoHronoloski. Code moving between
        ''' the two must drop or add that Boolean before sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_OP_Manager_Fakture", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_OP_Manager_FaktureResponse")>  _
        Function BeginFakture_OP_Manager_Fakture(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Fakture_OP_Manager_Fakture reply.
        ''' </summary>
        Function EndFakture_OP_Manager_Fakture(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' VS is an Integer here, although most other operations take VS as a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridInventuraStanje", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridInventuraStanjeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridInventuraStanje(ByVal FirmaID As String, ByVal VS As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' VS travels as an Integer here, so a caller's Short widens to it implicitly. A Long needs
        ''' CInt, and CInt throws OverflowException above 2147483647.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridInventuraStanje", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridInventuraStanjeResponse")>  _
        Function BeginPopulateGridInventuraStanje(ByVal FirmaID As String, ByVal VS As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the reply. With no text output, the DataSet and a possible
        ''' exception are the only outcomes.
        ''' </summary>
        Function EndPopulateGridInventuraStanje(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' StanjeNaDan and PrviDatum are both non-nullable Dates, so a swapped pair compiles.
        ''' NizZags is forwarded as one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/ReportInventuraStanje", ReplyAction:="http://tempuri.org/ICloudRM/ReportInventuraStanjeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReportInventuraStanje(ByVal FirmaID As String, ByVal StanjeNaDan As Date, ByVal NizZags As String, ByVal PrviDatum As Date, ByVal PrvoSkladisteID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends StanjeNaDan, NizZags, PrviDatum and PrvoSkladisteID in declaration order. sMessage
        ''' goes out as input, and its reply value arrives only through EndReportInventuraStanje.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/ReportInventuraStanje", ReplyAction:="http://tempuri.org/ICloudRM/ReportInventuraStanjeResponse")>  _
        Function BeginReportInventuraStanje(ByVal FirmaID As String, ByVal StanjeNaDan As Date, ByVal NizZags As String, ByVal PrviDatum As Date, ByVal PrvoSkladisteID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and overwrites sMessage with the service's text.
        ''' </summary>
        Function EndReportInventuraStanje(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Another RobnoPopulateRequest-to-RobnoResponse operation. Its message differs from the
        ''' other PopulateGrid*Zag calls only in the Action and in the wrapper element named after
        ''' the method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridUlazneFaktureZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridUlazneFaktureZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridUlazneFaktureZag(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the UlazneFaktureZag grid request; the request object is all that is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridUlazneFaktureZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridUlazneFaktureZagResponse")>  _
        Function BeginPopulateGridUlazneFaktureZag(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for the UlazneFaktureZag Action and rethrows any error from
        ''' the call.
        ''' </summary>
        Function EndPopulateGridUlazneFaktureZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Returns a String for one UgovorID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/GetUgovorNapomena", ReplyAction:="http://tempuri.org/ICloudRM/GetUgovorNapomenaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUgovorNapomena(ByVal FirmaID As String, ByVal UgovorID As Integer) As String
        
        ''' <summary>
        ''' Sends FirmaID and UgovorID only; the String comes back only through
        ''' EndGetUgovorNapomena.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/GetUgovorNapomena", ReplyAction:="http://tempuri.org/ICloudRM/GetUgovorNapomenaResponse")>  _
        Function BeginGetUgovorNapomena(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the reply. XmlSerializer can yield Nothing for an absent String
        ''' element, so code using the value should allow for that.
        ''' </summary>
        Function EndGetUgovorNapomena(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Partner is a String, and sMessage returns the service's text after the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_GRID", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_GRIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_Fakture_Otplatni_GRID(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Partner As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SkladID and Partner go out with sMessage. The DataSet and the reply text are available
        ''' from EndPOS_Fakture_Otplatni_GRID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_GRID", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_GRIDResponse")>  _
        Function BeginPOS_Fakture_Otplatni_GRID(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Partner As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage when the reply is read.
        ''' </summary>
        Function EndPOS_Fakture_Otplatni_GRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String and also fills sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_PrijedlogVN", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_PrijedlogVNResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_Fakture_Otplatni_PrijedlogVN(ByVal FirmaID As String, ByVal SkladID As Integer, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Sends SkladID and the current sMessage. Both the String result and the reply's sMessage
        ''' are read in the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_PrijedlogVN", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_PrijedlogVNResponse")>  _
        Function BeginPOS_Fakture_Otplatni_PrijedlogVN(ByVal FirmaID As String, ByVal SkladID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Gives two texts from one reply: the String return value and sMessage. The contract does
        ''' not say which carries what, so both are taken as the reply gives them.
        ''' </summary>
        Function EndPOS_Fakture_Otplatni_PrijedlogVN(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Iznos is a Decimal and so exact across the wire. VN, Opis and KontoPar are adjacent
        ''' Strings that a positional swap would not flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_Snimi", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_SnimiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_Fakture_Otplatni_Snimi(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ZagID As Integer, ByVal VN As String, ByVal Iznos As Decimal, ByVal Opis As String, ByVal KontoPar As String) As String
        
        ''' <summary>
        ''' Iznos is a Decimal, so under Option Strict a Double amount must be converted with CDec
        ''' first. VN, Opis and KontoPar keep their synchronous order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_Snimi", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_SnimiResponse")>  _
        Function BeginPOS_Fakture_Otplatni_Snimi(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ZagID As Integer, ByVal VN As String, ByVal Iznos As Decimal, ByVal Opis As String, ByVal KontoPar As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the POS_Fakture_Otplatni_Snimi reply and rethrows that call's
        ''' errors.
        ''' </summary>
        Function EndPOS_Fakture_Otplatni_Snimi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' VezniID is the only key; the result DataSet and sMessage both come from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_Uplata_Kredita_Print_GK", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_Uplata_Kredita_Print_GKResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByVal FirmaID As String, ByVal VezniID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends VezniID and sMessage. The DataSet and the service's text come back together in the
        ''' End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_Uplata_Kredita_Print_GK", ReplyAction:="http://tempuri.org/ICloudRM/POS_Fakture_Otplatni_Uplata_Kredita_Print_GKResponse")>  _
        Function BeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByVal FirmaID As String, ByVal VezniID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and overwrites sMessage with the reply's text.
        ''' </summary>
        Function EndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only ZagID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/AzurirajDodatniTekst", ReplyAction:="http://tempuri.org/ICloudRM/AzurirajDodatniTekstResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AzurirajDodatniTekst(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' Sends FirmaID and ZagID only; the String result is read from EndAzurirajDodatniTekst.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/AzurirajDodatniTekst", ReplyAction:="http://tempuri.org/ICloudRM/AzurirajDodatniTekstResponse")>  _
        Function BeginAzurirajDodatniTekst(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply, or throws the error of the call begun by
        ''' BeginAzurirajDodatniTekst.
        ''' </summary>
        Function EndAzurirajDodatniTekst(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as PrintIzdatnica_Fazovi; only the Action selects this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_NC", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_NCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintIzdatnica_NC(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Fazovi, xSortirano and Title are three adjacent Strings, so a positional slip compiles.
        ''' The DataSet is read through EndPrintIzdatnica_NC.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_NC", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_NCResponse")>  _
        Function BeginPrintIzdatnica_NC(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintIzdatnica_NC reply.
        ''' </summary>
        Function EndPrintIzdatnica_NC(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The DataSet goes whole, schema included, in the request body, so its size is bounded by
        ''' the binding's quotas. ZagID and Skladiste are Integers here, although Skladiste is a
        ''' Short in many other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Nivelacije_ImportExcel", ReplyAction:="http://tempuri.org/ICloudRM/Nivelacije_ImportExcelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Nivelacije_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum As Date) As String
        
        ''' <summary>
        ''' The DataSet is part of this request, so its full size counts against the binding's
        ''' quotas just as in the synchronous call. ZagID and Skladiste are adjacent Integers, so
        ''' swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Nivelacije_ImportExcel", ReplyAction:="http://tempuri.org/ICloudRM/Nivelacije_ImportExcelResponse")>  _
        Function BeginNivelacije_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String outcome of Nivelacije_ImportExcel.
        ''' </summary>
        Function EndNivelacije_ImportExcel(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as PrintFakturaZbirno; only the Action selects which service operation
        ''' runs. dsNiz is serialized whole, schema included, so its size counts against the
        ''' binding's message size quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintFakturaZbirno_Avansne", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaZbirno_AvansneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintFakturaZbirno_Avansne(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends dsNiz whole with OrderField. Beginning this call commits to the Avansne Action, so
        ''' the result must be read with EndPrintFakturaZbirno_Avansne.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintFakturaZbirno_Avansne", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaZbirno_AvansneResponse")>  _
        Function BeginPrintFakturaZbirno_Avansne(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet the service builds for the Avansne Action.
        ''' </summary>
        Function EndPrintFakturaZbirno_Avansne(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The Short result's meaning is defined by the service. godinaDokumenta is a Short; a
        ''' four-digit year fits well within its 32767 maximum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DaLiUlaznaFakturaVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiUlaznaFakturaVecPostojiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DaLiUlaznaFakturaVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal PARTNER As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String) As Short
        
        ''' <summary>
        ''' Skladiste, godinaDokumenta and VD are Shorts, and brojFakture, PARTNER and brojKalk are
        ''' Strings. In a positional call, a slip within either group compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DaLiUlaznaFakturaVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiUlaznaFakturaVecPostojiResponse")>  _
        Function BeginDaLiUlaznaFakturaVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal PARTNER As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Short from the reply. Under Option Strict, turning it into a Boolean needs
        ''' CBool, which maps every nonzero value to True, so 1 and 2 would both become True.
        ''' </summary>
        Function EndDaLiUlaznaFakturaVecPostoji(ByVal result As System.IAsyncResult) As Short
        
        ''' <summary>
        ''' OdDatuma and DoDatuma are adjacent non-nullable Dates; a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridKopiranjePredracuna", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKopiranjePredracunaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridKopiranjePredracuna(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends SkladID, the date range and sMessage. The reply's DataSet and text come through
        ''' EndPopulateGridKopiranjePredracuna.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridKopiranjePredracuna", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKopiranjePredracunaResponse")>  _
        Function BeginPopulateGridKopiranjePredracuna(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the reply.
        ''' </summary>
        Function EndPopulateGridKopiranjePredracuna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NizZags is one string and NoviDatum cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/KopiranjePredracuna_Kreiraj", ReplyAction:="http://tempuri.org/ICloudRM/KopiranjePredracuna_KreirajResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KopiranjePredracuna_Kreiraj(ByVal FirmaID As String, ByVal NizZags As String, ByVal NoviDatum As Date) As String
        
        ''' <summary>
        ''' NizZags goes as one String and NoviDatum as a Date. The String result is available only
        ''' from the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/KopiranjePredracuna_Kreiraj", ReplyAction:="http://tempuri.org/ICloudRM/KopiranjePredracuna_KreirajResponse")>  _
        Function BeginKopiranjePredracuna_Kreiraj(ByVal FirmaID As String, ByVal NizZags As String, ByVal NoviDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the KopiranjePredracuna_Kreiraj reply.
        ''' </summary>
        Function EndKopiranjePredracuna_Kreiraj(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' RMZ_ID and RMZ_PARTNER identify the document; VD is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_PovratRobe_OsvjeziPredhodneCijene", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_PovratRobe_OsvjeziPredhodneCijeneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_PovratRobe_OsvjeziPredhodneCijene(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_PARTNER As String, ByVal VD As Short) As String
        
        ''' <summary>
        ''' RMZ_ID, RMZ_PARTNER and VD go out in that order. A VD held in an Integer needs CShort,
        ''' which throws OverflowException outside -32768 to 32767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_PovratRobe_OsvjeziPredhodneCijene", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_PovratRobe_OsvjeziPredhodneCijeneResponse")>  _
        Function BeginFakture_PovratRobe_OsvjeziPredhodneCijene(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_PARTNER As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the Fakture_PovratRobe_OsvjeziPredhodneCijene reply.
        ''' </summary>
        Function EndFakture_PovratRobe_OsvjeziPredhodneCijene(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' NaDan cannot be Nothing, and GK is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureStavke_InvRazlike_PopulateGrid(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal GK As Short, ByVal NaDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' SkladID is an Integer and GK a Short, so under Option Strict an Integer placed in GK's
        ''' slot fails to compile. The DataSet arrives only through the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_PopulateGridResponse")>  _
        Function BeginFaktureStavke_InvRazlike_PopulateGrid(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal GK As Short, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the FaktureStavke_InvRazlike_PopulateGrid reply.
        ''' </summary>
        Function EndFaktureStavke_InvRazlike_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The first parameter is spelled FrimaID, and that exact spelling is the element name the
        ''' service matches; aligning it with FirmaID elsewhere changes the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_NapraviStavke", ReplyAction:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_NapraviStavkeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureStavke_InvRazlike_NapraviStavke(ByVal FrimaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal DSStavke As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Keeps the FrimaID spelling that the service matches. ZagID and SkladID are adjacent
        ''' Integers, and VS and VD adjacent Shorts, so swaps within either pair compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_NapraviStavke", ReplyAction:="http://tempuri.org/ICloudRM/FaktureStavke_InvRazlike_NapraviStavkeResponse")>  _
        Function BeginFaktureStavke_InvRazlike_NapraviStavke(ByVal FrimaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal DSStavke As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String outcome once DSStavke, sent whole in the request, has been processed
        ''' by the service.
        ''' </summary>
        Function EndFaktureStavke_InvRazlike_NapraviStavke(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' All inputs travel inside the RobnoRequest object, and this signature lists none of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/LoadZag", ReplyAction:="http://tempuri.org/ICloudRM/LoadZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadZag(ByVal request As RobnoRequest) As RobnoResponse
        
        ''' <summary>
        ''' The RobnoRequest object is the single input; the RobnoResponse is read from EndLoadZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/LoadZag", ReplyAction:="http://tempuri.org/ICloudRM/LoadZagResponse")>  _
        Function BeginLoadZag(ByVal request As RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse. The same RobnoRequest type also drives LoadSta, DeleteSta and
        ''' NapuniDTStavkamaUgovora, each answered under its own Action.
        ''' </summary>
        Function EndLoadZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' xNiz carries the identifiers as one String, with VD as a Short after the Boolean flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DeleteZag", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteZag(ByVal FirmaID As String, ByVal xNiz As String, ByVal bImaDDC As Boolean, ByVal VD As Short) As String
        
        ''' <summary>
        ''' xNiz, bImaDDC and VD go out as given; the String result is read from EndDeleteZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DeleteZag", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagResponse")>  _
        Function BeginDeleteZag(ByVal FirmaID As String, ByVal xNiz As String, ByVal bImaDDC As Boolean, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the DeleteZag reply and rethrows any error of that call.
        ''' </summary>
        Function EndDeleteZag(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Deletes one header by Integer ZagID; bImaDDC is the only flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DeleteZagFakt", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagFaktResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteZagFakt(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal bImaDDC As Boolean) As String
        
        ''' <summary>
        ''' Sends one Integer ZagID. Deleting several headers in one call goes through
        ''' DeleteZagFaktVise's String parameter instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DeleteZagFakt", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagFaktResponse")>  _
        Function BeginDeleteZagFakt(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the DeleteZagFakt reply.
        ''' </summary>
        Function EndDeleteZagFakt(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' zagID is lowercase here, while the neighbouring delete operations use ZagID; the casing
        ''' is part of the element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DeleteZagPri", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagPriResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteZagPri(ByVal FirmaID As String, ByVal zagID As Integer, ByVal bImaDDC As Boolean) As String
        
        ''' <summary>
        ''' Keeps the lowercase zagID element name of the synchronous declaration. The String result
        ''' comes through EndDeleteZagPri.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DeleteZagPri", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagPriResponse")>  _
        Function BeginDeleteZagPri(ByVal FirmaID As String, ByVal zagID As Integer, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply to DeleteZagPri.
        ''' </summary>
        Function EndDeleteZagPri(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' nizID is a String holding the identifiers, unlike DeleteZagFakt's single Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DeleteZagPredRn", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagPredRnResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteZagPredRn(ByVal FirmaID As String, ByVal nizID As String, ByVal bImaDDC As Boolean) As String
        
        ''' <summary>
        ''' nizID is a String, so the caller packs the identifiers into it. The String result comes
        ''' through EndDeleteZagPredRn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DeleteZagPredRn", ReplyAction:="http://tempuri.org/ICloudRM/DeleteZagPredRnResponse")>  _
        Function BeginDeleteZagPredRn(ByVal FirmaID As String, ByVal nizID As String, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply to DeleteZagPredRn.
        ''' </summary>
        Function EndDeleteZagPredRn(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' RobnoPopulateRequest in, RobnoResponse out, like the other PopulateGrid*Zag operations.
        ''' A request built for one of them also compiles here, and only the Action picks the
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridKalkZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKalkZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridKalkZag(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts PopulateGridKalkZag with the request object as its only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridKalkZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKalkZagResponse")>  _
        Function BeginPopulateGridKalkZag(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for PopulateGridKalkZag.
        ''' </summary>
        Function EndPopulateGridKalkZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes a RobnoStavkeRequest, a different type from the RobnoPopulateRequest of
        ''' PopulateGridKalkZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridKalkSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKalkStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridKalkSta(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Takes a RobnoStavkeRequest as its only input; the RobnoResponse is read from
        ''' EndPopulateGridKalkSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridKalkSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKalkStaResponse")>  _
        Function BeginPopulateGridKalkSta(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for the KalkSta Action.
        ''' </summary>
        Function EndPopulateGridKalkSta(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Uses the same request and reply types as PopulateGridKalkZag. Only the Action and the
        ''' method name used as the wrapper element separate the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNarKupacaZag(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the NarKupacaZag grid request with the request object as its only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaZagResponse")>  _
        Function BeginPopulateGridNarKupacaZag(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for NarKupacaZag.
        ''' </summary>
        Function EndPopulateGridNarKupacaZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes a RobnoStavkeRequest like PopulateGridKalkSta and returns a RobnoResponse; the
        ''' Action picks the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNarKupacaSta(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the NarKupacaSta request; nothing returns until EndPopulateGridNarKupacaSta is
        ''' called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarKupacaStaResponse")>  _
        Function BeginPopulateGridNarKupacaSta(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for NarKupacaSta.
        ''' </summary>
        Function EndPopulateGridNarKupacaSta(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Same request and reply types as PopulateGridNarKupacaSta, so only the Action separates
        ''' the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridNarDobavSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarDobavStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNarDobavSta(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the NarDobavSta request with the RobnoStavkeRequest as its only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridNarDobavSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarDobavStaResponse")>  _
        Function BeginPopulateGridNarDobavSta(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for NarDobavSta.
        ''' </summary>
        Function EndPopulateGridNarDobavSta(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes RobnoPopulateRequest and returns RobnoResponse. Its neighbour PopulateGridRNSta
        ''' uses RobnoStavkeRequest3 and RobnoResponseDS instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridRNZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridRNZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRNZag(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the RNZag grid request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridRNZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridRNZagResponse")>  _
        Function BeginPopulateGridRNZag(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for RNZag.
        ''' </summary>
        Function EndPopulateGridRNZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Replies with RobnoResponseDS rather than the RobnoResponse used by PopulateGridRNZag, so
        ''' the caller must read the other reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridRNSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridRNStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRNSta(ByVal request As RobnoStavkeRequest3) As RobnoResponseDS
        
        ''' <summary>
        ''' Takes a RobnoStavkeRequest3 as its only input. The RobnoResponseDS is read from
        ''' EndPopulateGridRNSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridRNSta", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridRNStaResponse")>  _
        Function BeginPopulateGridRNSta(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns a RobnoResponseDS, not a RobnoResponse, so code copied from PopulateGridRNZag
        ''' must change the variable type.
        ''' </summary>
        Function EndPopulateGridRNSta(ByVal result As System.IAsyncResult) As RobnoResponseDS
        
        ''' <summary>
        ''' Takes the same RobnoStavkeRequest3 input as PopulateGridRNSta but is answered with a
        ''' RobnoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateLookupNaStavkamaRN", ReplyAction:="http://tempuri.org/ICloudRM/PopulateLookupNaStavkamaRNResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateLookupNaStavkamaRN(ByVal request As RobnoStavkeRequest3) As RobnoResponse
        
        ''' <summary>
        ''' Starts PopulateLookupNaStavkamaRN with the RobnoStavkeRequest3 as its only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateLookupNaStavkamaRN", ReplyAction:="http://tempuri.org/ICloudRM/PopulateLookupNaStavkamaRNResponse")>  _
        Function BeginPopulateLookupNaStavkamaRN(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for PopulateLookupNaStavkamaRN.
        ''' </summary>
        Function EndPopulateLookupNaStavkamaRN(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes a RobnoStavkeRequest, while its DvaZag counterpart takes a RobnoStavkeRequest3.
        ''' Both return RobnoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_Lokacija", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_LokacijaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridStaSerBr_Lokacija(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the Lokacija request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_Lokacija", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_LokacijaResponse")>  _
        Function BeginPopulateGridStaSerBr_Lokacija(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for PopulateGridStaSerBr_Lokacija.
        ''' </summary>
        Function EndPopulateGridStaSerBr_Lokacija(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes RobnoStavkeRequest3, whereas PopulateGridStaSerBr_Lokacija takes
        ''' RobnoStavkeRequest. The reply type is the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_LokacijaDvaZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_LokacijaDvaZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridStaSerBr_LokacijaDvaZag(ByVal request As RobnoStavkeRequest3) As RobnoResponse
        
        ''' <summary>
        ''' Starts the LokacijaDvaZag request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_LokacijaDvaZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_LokacijaDvaZagResponse")>  _
        Function BeginPopulateGridStaSerBr_LokacijaDvaZag(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for LokacijaDvaZag.
        ''' </summary>
        Function EndPopulateGridStaSerBr_LokacijaDvaZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Pairs with PopulateGridStaSerBr_RokoviDvaZag the way Lokacija pairs with LokacijaDvaZag:
        ''' RobnoStavkeRequest here, RobnoStavkeRequest3 there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_Rokovi", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_RokoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridStaSerBr_Rokovi(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the Rokovi request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_Rokovi", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_RokoviResponse")>  _
        Function BeginPopulateGridStaSerBr_Rokovi(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for PopulateGridStaSerBr_Rokovi.
        ''' </summary>
        Function EndPopulateGridStaSerBr_Rokovi(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes RobnoStavkeRequest3 and returns RobnoResponse, mirroring
        ''' PopulateGridStaSerBr_LokacijaDvaZag under its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_RokoviDvaZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_RokoviDvaZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridStaSerBr_RokoviDvaZag(ByVal request As RobnoStavkeRequest3) As RobnoResponse
        
        ''' <summary>
        ''' Starts the RokoviDvaZag request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_RokoviDvaZag", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridStaSerBr_RokoviDvaZagResponse")>  _
        Function BeginPopulateGridStaSerBr_RokoviDvaZag(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for RokoviDvaZag.
        ''' </summary>
        Function EndPopulateGridStaSerBr_RokoviDvaZag(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Takes a RobnoRequest, as LoadZag and DeleteSta do. LoadStaDva takes a
        ''' RobnoStavkeRequest3 instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/LoadSta", ReplyAction:="http://tempuri.org/ICloudRM/LoadStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadSta(ByVal request As RobnoRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts LoadSta with the RobnoRequest as its only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/LoadSta", ReplyAction:="http://tempuri.org/ICloudRM/LoadStaResponse")>  _
        Function BeginLoadSta(ByVal request As RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for LoadSta.
        ''' </summary>
        Function EndLoadSta(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Uses RobnoStavkeRequest3 where LoadSta uses RobnoRequest, so the two calls are not
        ''' interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/LoadStaDva", ReplyAction:="http://tempuri.org/ICloudRM/LoadStaDvaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadStaDva(ByVal request As RobnoStavkeRequest3) As RobnoResponse
        
        ''' <summary>
        ''' Starts LoadStaDva with a RobnoStavkeRequest3.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/LoadStaDva", ReplyAction:="http://tempuri.org/ICloudRM/LoadStaDvaResponse")>  _
        Function BeginLoadStaDva(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for LoadStaDva.
        ''' </summary>
        Function EndLoadStaDva(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' The reply type is DeleteStaResponse, distinct from the RobnoResponse used by LoadSta,
        ''' which takes the same RobnoRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DeleteSta", ReplyAction:="http://tempuri.org/ICloudRM/DeleteStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSta(ByVal request As RobnoRequest) As DeleteStaResponse
        
        ''' <summary>
        ''' Sends the RobnoRequest under the DeleteSta Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DeleteSta", ReplyAction:="http://tempuri.org/ICloudRM/DeleteStaResponse")>  _
        Function BeginDeleteSta(ByVal request As RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns a DeleteStaResponse, so handling written for LoadSta's RobnoResponse cannot be
        ''' reused without change.
        ''' </summary>
        Function EndDeleteSta(ByVal result As System.IAsyncResult) As DeleteStaResponse
        
        ''' <summary>
        ''' This Sub is request-reply, not one-way: it has a ReplyAction. The caller waits for the
        ''' service's empty reply, and a fault raised by the service still surfaces here as an
        ''' exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DeleteStaPri", ReplyAction:="http://tempuri.org/ICloudRM/DeleteStaPriResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteStaPri(ByVal FirmaID As String, ByVal stavkaID As Integer)
        
        ''' <summary>
        ''' The callback fires when the empty reply arrives, unlike the one-way operations whose
        ''' callback fires on send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DeleteStaPri", ReplyAction:="http://tempuri.org/ICloudRM/DeleteStaPriResponse")>  _
        Function BeginDeleteStaPri(ByVal FirmaID As String, ByVal stavkaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns nothing but must still be called, since it is the only place a fault from
        ''' DeleteStaPri is rethrown.
        ''' </summary>
        Sub EndDeleteStaPri(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' firmaID starts lowercase here, unlike PopulateCBOGodinaSamoGodine. XML element names are
        ''' case-sensitive, so the casing must match the service exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateCBOGodina", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Keeps the lowercase firmaID element name. VD is a Short, and the DataSet arrives through
        ''' EndPopulateCBOGodina.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateCBOGodina", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaResponse")>  _
        Function BeginPopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PopulateCBOGodina reply.
        ''' </summary>
        Function EndPopulateCBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameter types as PopulateCBOGodina, but the first element is FirmaID with a
        ''' capital F. Visual Basic names are case-insensitive, so a call copied between the two
        ''' compiles, while the messages differ in that element name and in the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateCBOGodinaSamoGodine", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaSamoGodineResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateCBOGodinaSamoGodine(ByVal FirmaID As String, ByVal Jezik As String, ByVal VD As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends FirmaID, Jezik and VD under the SamoGodine Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateCBOGodinaSamoGodine", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaSamoGodineResponse")>  _
        Function BeginPopulateCBOGodinaSamoGodine(ByVal FirmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PopulateCBOGodinaSamoGodine reply.
        ''' </summary>
        Function EndPopulateCBOGodinaSamoGodine(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' No VD parameter here, unlike the other PopulateCBOGodina operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateCBOGodinaInvPeriodicne", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaInvPeriodicneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateCBOGodinaInvPeriodicne(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends FirmaID and Jezik only. A call adapted from the other PopulateCBOGodina operations
        ''' must drop its VD argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateCBOGodinaInvPeriodicne", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaInvPeriodicneResponse")>  _
        Function BeginPopulateCBOGodinaInvPeriodicne(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the InvPeriodicne reply.
        ''' </summary>
        Function EndPopulateCBOGodinaInvPeriodicne(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Lowercase firmaID is the wire element name for this operation, as in PopulateCBOGodina.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateCBOGodinaLead", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaLeadResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateCBOGodinaLead(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Keeps lowercase firmaID as in the synchronous declaration; VD is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateCBOGodinaLead", ReplyAction:="http://tempuri.org/ICloudRM/PopulateCBOGodinaLeadResponse")>  _
        Function BeginPopulateCBOGodinaLead(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PopulateCBOGodinaLead reply.
        ''' </summary>
        Function EndPopulateCBOGodinaLead(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameter shape as DaLiUlaznaFakturaVecPostoji except that the partner parameter is
        ''' named Dobavljac. A call aimed at one compiles against the other, and only the Action
        ''' distinguishes them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DaLiKalkulacijaOveFaktureVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiKalkulacijaOveFaktureVecPostojiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DaLiKalkulacijaOveFaktureVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String) As Short
        
        ''' <summary>
        ''' Same argument order as BeginDaLiUlaznaFakturaVecPostoji, with Dobavljac in the partner
        ''' slot. Calling the wrong Begin compiles and routes the check to the other Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DaLiKalkulacijaOveFaktureVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiKalkulacijaOveFaktureVecPostojiResponse")>  _
        Function BeginDaLiKalkulacijaOveFaktureVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Short from the reply. Only the End method that matches the Begin actually
        ''' used may receive this IAsyncResult.
        ''' </summary>
        Function EndDaLiKalkulacijaOveFaktureVecPostoji(ByVal result As System.IAsyncResult) As Short
        
        ''' <summary>
        ''' idZagalavljaZbogModify travels under this exact spelling, and the result is a Short
        ''' defined by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DaLiFakturaSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiFakturaSaOvimBrojemVecPostojiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DaLiFakturaSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal VD As Short) As Short
        
        ''' <summary>
        ''' Skladiste, Godina and VD are Shorts, and idZagalavljaZbogModify is the only Integer. The
        ''' Short result is read from EndDaLiFakturaSaOvimBrojemVecPostoji.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DaLiFakturaSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiFakturaSaOvimBrojemVecPostojiResponse")>  _
        Function BeginDaLiFakturaSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Short from the DaLiFakturaSaOvimBrojemVecPostoji reply.
        ''' </summary>
        Function EndDaLiFakturaSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Short
        
        ''' <summary>
        ''' Returns a Short, not a Boolean. NaDan cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PostojiLiAvansnaFaktura", ReplyAction:="http://tempuri.org/ICloudRM/PostojiLiAvansnaFakturaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PostojiLiAvansnaFaktura(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date) As Short
        
        ''' <summary>
        ''' Skladiste is a Short and zaPartnera a String; the Short answer comes through
        ''' EndPostojiLiAvansnaFaktura.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PostojiLiAvansnaFaktura", ReplyAction:="http://tempuri.org/ICloudRM/PostojiLiAvansnaFakturaResponse")>  _
        Function BeginPostojiLiAvansnaFaktura(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Short from the reply. Comparing it with specific values keeps distinctions
        ''' that CBool would fold into True and False.
        ''' </summary>
        Function EndPostojiLiAvansnaFaktura(ByVal result As System.IAsyncResult) As Short
        
        ''' <summary>
        ''' IsOneWay means the service sends no reply, which is why this is a Sub with no
        ''' ReplyAction and no ByRef parameter: WCF rejects out or ref parameters on one-way
        ''' operations. The call returns once the message is handed to the transport. An exception
        ''' raised while the service processes it is not reported to the caller, so a return from
        ''' this call does not show that the invoice was marked.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRM/OznaciAvansnuFakturuStorniranom"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub OznaciAvansnuFakturuStorniranom(ByVal FirmaID As String, ByVal AvansnaID As Integer, ByVal NovaStornoID As Integer)
        
        ''' <summary>
        ''' For a one-way operation the callback signals that the message was sent, not that the
        ''' service acted on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/OznaciAvansnuFakturuStorniranom")>  _
        Function BeginOznaciAvansnuFakturuStorniranom(ByVal FirmaID As String, ByVal AvansnaID As Integer, ByVal NovaStornoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Only send-side failures can surface here; there is no reply to wait for or read.
        ''' </summary>
        Sub EndOznaciAvansnuFakturuStorniranom(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' NaDan cannot be Nothing, and Skladiste is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/ListaAvansnihFakturaZaPartnera", ReplyAction:="http://tempuri.org/ICloudRM/ListaAvansnihFakturaZaPartneraResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListaAvansnihFakturaZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as BeginPostojiLiAvansnaFaktura, but the answer is a DataSet read from
        ''' EndListaAvansnihFakturaZaPartnera.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/ListaAvansnihFakturaZaPartnera", ReplyAction:="http://tempuri.org/ICloudRM/ListaAvansnihFakturaZaPartneraResponse")>  _
        Function BeginListaAvansnihFakturaZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the ListaAvansnihFakturaZaPartnera reply.
        ''' </summary>
        Function EndListaAvansnihFakturaZaPartnera(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameters as ListaAvansnihFakturaZaPartnera; only the Action selects this list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/ListaIzdatihFakturaZaMoguciStornoZaPartnera", ReplyAction:="http://tempuri.org/ICloudRM/ListaIzdatihFakturaZaMoguciStornoZaPartneraResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical inputs to BeginListaAvansnihFakturaZaPartnera; only this method's Action
        ''' selects the other list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/ListaIzdatihFakturaZaMoguciStornoZaPartnera", ReplyAction:="http://tempuri.org/ICloudRM/ListaIzdatihFakturaZaMoguciStornoZaPartneraResponse")>  _
        Function BeginListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the ListaIzdatihFakturaZaMoguciStornoZaPartnera reply.
        ''' </summary>
        Function EndListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Inputs travel inside a RobnoStavkeRequest, and the reply is a RobnoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Artikal_ZavisniTroskoviNaKalkulaciji", ReplyAction:="http://tempuri.org/ICloudRM/Artikal_ZavisniTroskoviNaKalkulacijiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikal_ZavisniTroskoviNaKalkulaciji(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Sends the RobnoStavkeRequest under the Artikal_ZavisniTroskoviNaKalkulaciji Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Artikal_ZavisniTroskoviNaKalkulaciji", ReplyAction:="http://tempuri.org/ICloudRM/Artikal_ZavisniTroskoviNaKalkulacijiResponse")>  _
        Function BeginArtikal_ZavisniTroskoviNaKalkulaciji(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for Artikal_ZavisniTroskoviNaKalkulaciji.
        ''' </summary>
        Function EndArtikal_ZavisniTroskoviNaKalkulaciji(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Koef is an Integer, and the new Integer result comes back alongside sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_Copy", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_CopyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_Copy(ByVal Firma As String, ByVal FazID As Integer, ByVal Koef As Integer, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' FazID and Koef are adjacent Integers, so swapping them compiles. The sMessage given here
        ''' is sent but not updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_Copy", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_CopyResponse")>  _
        Function BeginFakture_Copy(ByVal Firma As String, ByVal FazID As Integer, ByVal Koef As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer from Fakture_Copy and fills sMessage from the reply.
        ''' </summary>
        Function EndFakture_Copy(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' The next number is returned as a String, not an Integer. isFU and RRPrefix are passed
        ''' straight to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojFakture", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojFaktureResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajMiNoviBrojFakture(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal vrstaDokumenta As Short, ByVal isFU As Boolean, ByVal RRPrefix As String) As String
        
        ''' <summary>
        ''' skladiste, godinaDokumenta and vrstaDokumenta are three adjacent Shorts, so any order
        ''' compiles. isFU and RRPrefix follow them unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojFakture", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojFaktureResponse")>  _
        Function BeginDajMiNoviBrojFakture(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal vrstaDokumenta As Short, ByVal isFU As Boolean, ByVal RRPrefix As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String number from the DajMiNoviBrojFakture reply. A call that ends in an
        ''' exception returns no number.
        ''' </summary>
        Function EndDajMiNoviBrojFakture(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same inputs as DajMiNoviBrojIzdatnice; only the Action selects which numbering the
        ''' service applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumenta", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumentaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajMiNoviBrojDokumenta(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short) As String
        
        ''' <summary>
        ''' Sends skladiste, godinaDokumenta and VD, three adjacent Shorts, under the
        ''' DajMiNoviBrojDokumenta Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumenta", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumentaResponse")>  _
        Function BeginDajMiNoviBrojDokumenta(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the DajMiNoviBrojDokumenta reply.
        ''' </summary>
        Function EndDajMiNoviBrojDokumenta(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes the same Firma, skladiste, godinaDokumenta and VD as DajMiNoviBrojDokumenta;
        ''' routing between the two rests on the Action alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojIzdatnice", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojIzdatniceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajMiNoviBrojIzdatnice(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short) As String
        
        ''' <summary>
        ''' Starts DajMiNoviBrojIzdatnice with its three adjacent Shorts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojIzdatnice", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojIzdatniceResponse")>  _
        Function BeginDajMiNoviBrojIzdatnice(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the DajMiNoviBrojIzdatnice reply.
        ''' </summary>
        Function EndDajMiNoviBrojIzdatnice(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Inputs travel inside a RobnoStavkeRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Faktura_NP", ReplyAction:="http://tempuri.org/ICloudRM/Faktura_NPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Faktura_NP(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Sends the RobnoStavkeRequest under the Faktura_NP Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Faktura_NP", ReplyAction:="http://tempuri.org/ICloudRM/Faktura_NPResponse")>  _
        Function BeginFaktura_NP(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for Faktura_NP.
        ''' </summary>
        Function EndFaktura_NP(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' xSortirano is passed through unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintFaktura", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintFaktura(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends FazID and xSortirano; the DataSet comes only from EndPrintFaktura.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintFaktura", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaResponse")>  _
        Function BeginPrintFaktura(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintFaktura reply.
        ''' </summary>
        Function EndPrintFaktura(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The key parameter is named RMZID here, a different element name from RMZ_ID elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintNalogSkladistuIzNarudzbe", ReplyAction:="http://tempuri.org/ICloudRM/PrintNalogSkladistuIzNarudzbeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintNalogSkladistuIzNarudzbe(ByVal FirmaID As String, ByVal RMZID As Integer, ByVal xSort As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The key goes as RMZID, and xSort rather than xSortirano is the ordering element's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintNalogSkladistuIzNarudzbe", ReplyAction:="http://tempuri.org/ICloudRM/PrintNalogSkladistuIzNarudzbeResponse")>  _
        Function BeginPrintNalogSkladistuIzNarudzbe(ByVal FirmaID As String, ByVal RMZID As Integer, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintNalogSkladistuIzNarudzbe reply.
        ''' </summary>
        Function EndPrintNalogSkladistuIzNarudzbe(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same FirmaID, FazID and xSortirano shape as PrintFaktura; the Action picks this report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintNarudzba", ReplyAction:="http://tempuri.org/ICloudRM/PrintNarudzbaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintNarudzba(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Starts PrintNarudzba with FazID and xSortirano.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintNarudzba", ReplyAction:="http://tempuri.org/ICloudRM/PrintNarudzbaResponse")>  _
        Function BeginPrintNarudzba(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintNarudzba reply.
        ''' </summary>
        Function EndPrintNarudzba(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameters as PrintFaktura, with the Action deciding which document is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintFaktura_FU", ReplyAction:="http://tempuri.org/ICloudRM/PrintFaktura_FUResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintFaktura_FU(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Starts PrintFaktura_FU; its arguments cannot be told apart from a BeginPrintFaktura
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintFaktura_FU", ReplyAction:="http://tempuri.org/ICloudRM/PrintFaktura_FUResponse")>  _
        Function BeginPrintFaktura_FU(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet built for the FU Action.
        ''' </summary>
        Function EndPrintFaktura_FU(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Another PrintFaktura-shaped operation; the Action selects the output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintFaktura_UCD", ReplyAction:="http://tempuri.org/ICloudRM/PrintFaktura_UCDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintFaktura_UCD(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Starts PrintFaktura_UCD with the PrintFaktura argument shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintFaktura_UCD", ReplyAction:="http://tempuri.org/ICloudRM/PrintFaktura_UCDResponse")>  _
        Function BeginPrintFaktura_UCD(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet built for the UCD Action.
        ''' </summary>
        Function EndPrintFaktura_UCD(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as PrintFaktura; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintIzdatnica", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnicaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintIzdatnica(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Starts PrintIzdatnica; a call meant for BeginPrintFaktura also compiles here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintIzdatnica", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnicaResponse")>  _
        Function BeginPrintIzdatnica(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintIzdatnica reply.
        ''' </summary>
        Function EndPrintIzdatnica(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Fazovi is one string, and Vrsta is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_FazoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintIzdatnica_Fazovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Fazovi, xSortirano and Title are adjacent Strings, so swapping them compiles; Vrsta is a
        ''' Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_FazoviResponse")>  _
        Function BeginPrintIzdatnica_Fazovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintIzdatnica_Fazovi reply.
        ''' </summary>
        Function EndPrintIzdatnica_Fazovi(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameters as PrintIzdatnica_Fazovi, separated only by the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_Rokovi", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_RokoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintIzdatnica_Fazovi_Rokovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Same arguments as BeginPrintIzdatnica_Fazovi; the Begin chosen decides the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_Rokovi", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_RokoviResponse")>  _
        Function BeginPrintIzdatnica_Fazovi_Rokovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet for the Fazovi_Rokovi Action.
        ''' </summary>
        Function EndPrintIzdatnica_Fazovi_Rokovi(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The only PrintIzdatnica_Fazovi variant with Sklad and a ByRef sMessage; the others
        ''' return no text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_Rokovi_K_Metoda", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_Rokovi_K_MetodaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal Sklad As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Vrsta and Sklad are adjacent Shorts, so swapping them compiles. sMessage here is sent
        ''' only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_Rokovi_K_Metoda", ReplyAction:="http://tempuri.org/ICloudRM/PrintIzdatnica_Fazovi_Rokovi_K_MetodaResponse")>  _
        Function BeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal Sklad As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage, the only text output among the
        ''' PrintIzdatnica_Fazovi variants.
        ''' </summary>
        Function EndPrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String for a FazID; the format of that string is set by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/LoadJobByID", ReplyAction:="http://tempuri.org/ICloudRM/LoadJobByIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadJobByID(ByVal FirmaID As String, ByVal FazID As Integer) As String
        
        ''' <summary>
        ''' Sends FazID; the String answer is read from EndLoadJobByID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/LoadJobByID", ReplyAction:="http://tempuri.org/ICloudRM/LoadJobByIDResponse")>  _
        Function BeginLoadJobByID(ByVal FirmaID As String, ByVal FazID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the LoadJobByID reply.
        ''' </summary>
        Function EndLoadJobByID(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Looks up by a job name passed as a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/LoadJobNameByName", ReplyAction:="http://tempuri.org/ICloudRM/LoadJobNameByNameResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadJobNameByName(ByVal FirmaID As String, ByVal jobName As String) As String
        
        ''' <summary>
        ''' Sends jobName as a String; the answer is read from EndLoadJobNameByName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/LoadJobNameByName", ReplyAction:="http://tempuri.org/ICloudRM/LoadJobNameByNameResponse")>  _
        Function BeginLoadJobNameByName(ByVal FirmaID As String, ByVal jobName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the LoadJobNameByName reply.
        ''' </summary>
        Function EndLoadJobNameByName(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' RobnoPopulateRequest in, RobnoResponse out, as in the other PopulateGrid request-object
        ''' operations; the Action selects this grid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridPredracunaZaServise", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridPredracunaZaServiseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridPredracunaZaServise(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the PredracunaZaServise grid request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridPredracunaZaServise", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridPredracunaZaServiseResponse")>  _
        Function BeginPopulateGridPredracunaZaServise(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for PredracunaZaServise.
        ''' </summary>
        Function EndPopulateGridPredracunaZaServise(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Shares request and reply types with PopulateGridPredracunaZaServise; only the Action
        ''' separates them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaServise", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaServiseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridDnevnihFakturaZaServise(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the DnevnihFakturaZaServise grid request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaServise", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridDnevnihFakturaZaServiseResponse")>  _
        Function BeginPopulateGridDnevnihFakturaZaServise(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for DnevnihFakturaZaServise.
        ''' </summary>
        Function EndPopulateGridDnevnihFakturaZaServise(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Another RobnoPopulateRequest operation, distinguished from its ZaServise siblings by the
        ''' Action alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridNarudzbuKupacaZaServise", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarudzbuKupacaZaServiseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNarudzbuKupacaZaServise(ByVal request As RobnoPopulateRequest) As RobnoResponse
        
        ''' <summary>
        ''' Starts the NarudzbuKupacaZaServise grid request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridNarudzbuKupacaZaServise", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridNarudzbuKupacaZaServiseResponse")>  _
        Function BeginPopulateGridNarudzbuKupacaZaServise(ByVal request As RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for NarudzbuKupacaZaServise.
        ''' </summary>
        Function EndPopulateGridNarudzbuKupacaZaServise(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' VD_SamoPrviBroj is a Short. Partner and Skladiste are passed as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FaktServis_DnevneFakture", ReplyAction:="http://tempuri.org/ICloudRM/FaktServis_DnevneFaktureResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktServis_DnevneFakture(ByVal FirmaID As String, ByVal Partner As String, ByVal Skladiste As Short, ByVal VD_SamoPrviBroj As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Skladiste and VD_SamoPrviBroj are adjacent Shorts, so swapping them compiles; Partner is
        ''' a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FaktServis_DnevneFakture", ReplyAction:="http://tempuri.org/ICloudRM/FaktServis_DnevneFaktureResponse")>  _
        Function BeginFaktServis_DnevneFakture(ByVal FirmaID As String, ByVal Partner As String, ByVal Skladiste As Short, ByVal VD_SamoPrviBroj As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the FaktServis_DnevneFakture reply.
        ''' </summary>
        Function EndFaktServis_DnevneFakture(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xNiz is passed as one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FaktServis_StavkeVisePredracuna", ReplyAction:="http://tempuri.org/ICloudRM/FaktServis_StavkeVisePredracunaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktServis_StavkeVisePredracuna(ByVal FirmaID As String, ByVal xNiz As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends xNiz as one String; the DataSet is read from the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FaktServis_StavkeVisePredracuna", ReplyAction:="http://tempuri.org/ICloudRM/FaktServis_StavkeVisePredracunaResponse")>  _
        Function BeginFaktServis_StavkeVisePredracuna(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the FaktServis_StavkeVisePredracuna reply.
        ''' </summary>
        Function EndFaktServis_StavkeVisePredracuna(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' One-way like OznaciAvansnuFakturuStorniranom. The call returns without confirming that
        ''' BF was stored, and service-side failures never reach the caller. FazID is a value type,
        ''' so a Nothing argument arrives as 0.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRM/Fakture_UbaciBF"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub Fakture_UbaciBF(ByVal FirmaID As String, ByVal FazID As Integer, ByVal BF As String)
        
        ''' <summary>
        ''' Completion here means the message left the client, not that the service processed it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_UbaciBF")>  _
        Function BeginFakture_UbaciBF(ByVal FirmaID As String, ByVal FazID As Integer, ByVal BF As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Surfaces only transport errors from sending; the service sends no reply.
        ''' </summary>
        Sub EndFakture_UbaciBF(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The text output here is named sMsg, so it travels as a differently named element from
        ''' the sMessage used elsewhere. isNew and PostojeciID are separate values, and the contract
        ''' itself does not tie one to the other. Three Boolean flags sit in the argument list
        ''' (isNew, bSpojiKolicine, izNarudzbeJe); passed by position, a swap among them compiles
        ''' without warning, so named arguments are the guard.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FaktServis_SnimanjeNoveFakture", ReplyAction:="http://tempuri.org/ICloudRM/FaktServis_SnimanjeNoveFaktureResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktServis_SnimanjeNoveFakture(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String) As Integer
        
        ''' <summary>
        ''' xDS goes whole in the request together with the three Booleans. The sMsg supplied here
        ''' is only sent, and the reply's sMsg reaches the caller through
        ''' EndFaktServis_SnimanjeNoveFakture.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FaktServis_SnimanjeNoveFakture", ReplyAction:="http://tempuri.org/ICloudRM/FaktServis_SnimanjeNoveFaktureResponse")>  _
        Function BeginFaktServis_SnimanjeNoveFakture(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sMsg is filled from the reply here.
        ''' </summary>
        Function EndFaktServis_SnimanjeNoveFakture(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' iTip is a Byte, holding 0 to 255 only; CByte of 256 throws OverflowException under
        ''' Option Strict conversion. naDan cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateTenderiZaRobno", ReplyAction:="http://tempuri.org/ICloudRM/PopulateTenderiZaRobnoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateTenderiZaRobno(ByVal FirmaID As String, ByVal zaPartnera As String, ByVal naDan As Date, ByVal iTip As Byte) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends zaPartnera, naDan and iTip. iTip is a Byte, so an Integer must go through CByte,
        ''' which throws for -1 or 256.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateTenderiZaRobno", ReplyAction:="http://tempuri.org/ICloudRM/PopulateTenderiZaRobnoResponse")>  _
        Function BeginPopulateTenderiZaRobno(ByVal FirmaID As String, ByVal zaPartnera As String, ByVal naDan As Date, ByVal iTip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PopulateTenderiZaRobno reply.
        ''' </summary>
        Function EndPopulateTenderiZaRobno(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Tip is a Byte here, so values above 255 cannot be sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridTenderaZaIzvjestaj", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridTenderaZaIzvjestajResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridTenderaZaIzvjestaj(ByVal FirmaID As String, ByVal Tip As Byte) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends only FirmaID and the Byte Tip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridTenderaZaIzvjestaj", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridTenderaZaIzvjestajResponse")>  _
        Function BeginPopulateGridTenderaZaIzvjestaj(ByVal FirmaID As String, ByVal Tip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PopulateGridTenderaZaIzvjestaj reply.
        ''' </summary>
        Function EndPopulateGridTenderaZaIzvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Inputs travel inside a RobnoRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/NapuniDTStavkamaUgovora", ReplyAction:="http://tempuri.org/ICloudRM/NapuniDTStavkamaUgovoraResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NapuniDTStavkamaUgovora(ByVal request As RobnoRequest) As RobnoResponse
        
        ''' <summary>
        ''' Sends the RobnoRequest under the NapuniDTStavkamaUgovora Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/NapuniDTStavkamaUgovora", ReplyAction:="http://tempuri.org/ICloudRM/NapuniDTStavkamaUgovoraResponse")>  _
        Function BeginNapuniDTStavkamaUgovora(ByVal request As RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for NapuniDTStavkamaUgovora.
        ''' </summary>
        Function EndNapuniDTStavkamaUgovora(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' JOB_ID is a Guid value type and cannot be Nothing. Eight consecutive Short parameters,
        ''' from enabled through freq_recurrence_factor, and four consecutive Long parameters make
        ''' positional swaps compile silently. The four active_* values go as plain 64-bit integers
        ''' with no Date conversion in this contract, so their encoding is whatever the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/SaveJob", ReplyAction:="http://tempuri.org/ICloudRM/SaveJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveJob(ByVal FirmaID As String, ByVal JOB_ID As System.Guid, ByVal SCH_FAZID As Integer, ByVal SCH_Faktura_Broj As String, ByVal SCH_Faktura_Godina As Short, ByVal SCH_Faktura_Skladiste As Short, ByVal enabled As Short, ByVal freq_type As Short, ByVal freq_interval As Short, ByVal freq_subday_type As Short, ByVal freq_subday_interval As Short, ByVal freq_relative_interval As Short, ByVal freq_recurrence_factor As Short, ByVal active_start_date As Long, ByVal active_end_date As Long, ByVal active_start_time As Long, ByVal active_end_time As Long) As String
        
        ''' <summary>
        ''' Argument order must match SaveJob exactly; nothing here checks that the Short and Long
        ''' values are in their intended slots.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/SaveJob", ReplyAction:="http://tempuri.org/ICloudRM/SaveJobResponse")>  _
        Function BeginSaveJob(ByVal FirmaID As String, ByVal JOB_ID As System.Guid, ByVal SCH_FAZID As Integer, ByVal SCH_Faktura_Broj As String, ByVal SCH_Faktura_Godina As Short, ByVal SCH_Faktura_Skladiste As Short, ByVal enabled As Short, ByVal freq_type As Short, ByVal freq_interval As Short, ByVal freq_subday_type As Short, ByVal freq_subday_interval As Short, ByVal freq_relative_interval As Short, ByVal freq_recurrence_factor As Short, ByVal active_start_date As Long, ByVal active_end_date As Long, ByVal active_start_time As Long, ByVal active_end_time As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the SaveJob reply. Each scheduling value was sent exactly as
        ''' passed, limited on this side only by its Short or Long type.
        ''' </summary>
        Function EndSaveJob(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The request is an EvidReq and the reply a RobnoResponseDS; both types must match what
        ''' the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PregledSerijskihBrojeva", ReplyAction:="http://tempuri.org/ICloudRM/PregledSerijskihBrojevaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PregledSerijskihBrojeva(ByVal request As EvidReq) As RobnoResponseDS
        
        ''' <summary>
        ''' The EvidReq object is the only input; the RobnoResponseDS is read from
        ''' EndPregledSerijskihBrojeva.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PregledSerijskihBrojeva", ReplyAction:="http://tempuri.org/ICloudRM/PregledSerijskihBrojevaResponse")>  _
        Function BeginPregledSerijskihBrojeva(ByVal request As EvidReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponseDS for PregledSerijskihBrojeva.
        ''' </summary>
        Function EndPregledSerijskihBrojeva(ByVal result As System.IAsyncResult) As RobnoResponseDS
        
        ''' <summary>
        ''' iNacin and Ulazi are both Bytes and adjacent to NaDan, so passing one in the other's
        ''' place compiles. saSklad is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PregledSerijskihBrojevaZaPrijenosnice", ReplyAction:="http://tempuri.org/ICloudRM/PregledSerijskihBrojevaZaPrijenosniceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PregledSerijskihBrojevaZaPrijenosnice(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal iNacin As Byte, ByVal NaDan As Date, ByVal Ulazi As Byte, ByVal saSklad As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' StaID and ZagID are adjacent Integers, so swapping them compiles. For the Byte
        ''' parameters, CByte(256) throws OverflowException before any message is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PregledSerijskihBrojevaZaPrijenosnice", ReplyAction:="http://tempuri.org/ICloudRM/PregledSerijskihBrojevaZaPrijenosniceResponse")>  _
        Function BeginPregledSerijskihBrojevaZaPrijenosnice(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal iNacin As Byte, ByVal NaDan As Date, ByVal Ulazi As Byte, ByVal saSklad As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PregledSerijskihBrojevaZaPrijenosnice reply.
        ''' </summary>
        Function EndPregledSerijskihBrojevaZaPrijenosnice(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Inputs travel inside a RobnoStavkeRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PopulateGridKalkZavisni", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKalkZavisniResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridKalkZavisni(ByVal request As RobnoStavkeRequest) As RobnoResponse
        
        ''' <summary>
        ''' Sends the RobnoStavkeRequest under the PopulateGridKalkZavisni Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PopulateGridKalkZavisni", ReplyAction:="http://tempuri.org/ICloudRM/PopulateGridKalkZavisniResponse")>  _
        Function BeginPopulateGridKalkZavisni(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponse for PopulateGridKalkZavisni.
        ''' </summary>
        Function EndPopulateGridKalkZavisni(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' isSamoFiskalni is a Short while isFakture is a Boolean, so the two cannot be passed
        ''' interchangeably. OdDat and DoDat are adjacent non-nullable Dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_PrometFaktura", ReplyAction:="http://tempuri.org/ICloudRM/Report_PrometFakturaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_PrometFaktura(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Four list Strings sit in a row from NizPartnera_PLU to NizObrJed_PLU, so a misplaced
        ''' list compiles. DnevnaObrada and isSamoFiskalni are adjacent Shorts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_PrometFaktura", ReplyAction:="http://tempuri.org/ICloudRM/Report_PrometFakturaResponse")>  _
        Function BeginReport_PrometFaktura(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_PrometFaktura reply.
        ''' </summary>
        Function EndReport_PrometFaktura(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same as Report_PrometFaktura minus isSamoFiskalni. Code moving between the two must drop
        ''' or add that argument before sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_PrometKalkulacija", ReplyAction:="http://tempuri.org/ICloudRM/Report_PrometKalkulacijaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_PrometKalkulacija(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same list Strings and dates as BeginReport_PrometFaktura, without isSamoFiskalni before
        ''' sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_PrometKalkulacija", ReplyAction:="http://tempuri.org/ICloudRM/Report_PrometKalkulacijaResponse")>  _
        Function BeginReport_PrometKalkulacija(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_PrometKalkulacija reply.
        ''' </summary>
        Function EndReport_PrometKalkulacija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only Firma.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FaktureSch_Grid", ReplyAction:="http://tempuri.org/ICloudRM/FaktureSch_GridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureSch_Grid(ByVal Firma As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends only Firma; the DataSet comes from EndFaktureSch_Grid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FaktureSch_Grid", ReplyAction:="http://tempuri.org/ICloudRM/FaktureSch_GridResponse")>  _
        Function BeginFaktureSch_Grid(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the FaktureSch_Grid reply.
        ''' </summary>
        Function EndFaktureSch_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' SCH_ID and FAZ_ID are adjacent Integers; a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FaktureSch_FixJob", ReplyAction:="http://tempuri.org/ICloudRM/FaktureSch_FixJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureSch_FixJob(ByVal FirmaID As String, ByVal SCH_ID As Integer, ByVal FAZ_ID As Integer) As String
        
        ''' <summary>
        ''' SCH_ID and FAZ_ID keep their synchronous order, and nothing here checks that they are
        ''' not swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FaktureSch_FixJob", ReplyAction:="http://tempuri.org/ICloudRM/FaktureSch_FixJobResponse")>  _
        Function BeginFaktureSch_FixJob(ByVal FirmaID As String, ByVal SCH_ID As Integer, ByVal FAZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the FaktureSch_FixJob reply.
        ''' </summary>
        Function EndFaktureSch_FixJob(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isFU Boolean takes the slot where the other Fakture_Iz* operations carry VS Short, so
        ''' code adapted from them must change that argument and not just its value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_IzPredracuna", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzPredracunaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_IzPredracuna(ByVal Firma As String, ByVal xNizPredracuna As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal isFU As Boolean, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' isFU sits where the sibling Fakture_Iz* Begin methods take VS. Datum and DPO are both
        ''' Dates, separated by NacinPlacanja and ObrJed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_IzPredracuna", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzPredracunaResponse")>  _
        Function BeginFakture_IzPredracuna(ByVal Firma As String, ByVal xNizPredracuna As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal isFU As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer and fills sMessage from the Fakture_IzPredracuna reply.
        ''' </summary>
        Function EndFakture_IzPredracuna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' The list is named xNizRN, and the parameter name is the element name the service reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNaloga", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_IzRadnihNaloga(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Same argument list as BeginFakture_IzRadnihNalogaServisa without the trailing VD
        ''' Integer. Code moved between them must add or remove that argument before sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNaloga", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaResponse")>  _
        Function BeginFakture_IzRadnihNaloga(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer and fills sMessage from the Fakture_IzRadnihNaloga reply.
        ''' </summary>
        Function EndFakture_IzRadnihNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' The list parameter is named NizRN here, not xNizRN as in Fakture_IzRadnihNaloga; the
        ''' differing element name must stay as the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaVozila", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaVozilaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_IzRadnihNalogaVozila(ByVal Firma As String, ByVal NizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Same types as BeginFakture_IzRadnihNaloga; only the NizRN element name and the Action
        ''' differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaVozila", ReplyAction:="http://tempuri.org/ICloudRM/Fakture_IzRadnihNalogaVozilaResponse")>  _
        Function BeginFakture_IzRadnihNalogaVozila(ByVal Firma As String, ByVal NizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer and fills sMessage from the Fakture_IzRadnihNalogaVozila reply.
        ''' </summary>
        Function EndFakture_IzRadnihNalogaVozila(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' iTip is a Byte. PolazniZag and DolazniZag are adjacent Integers, so a positional swap
        ''' compiles silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Serijski_Snimi_SamoPrijenosnice_DT", ReplyAction:="http://tempuri.org/ICloudRM/Serijski_Snimi_SamoPrijenosnice_DTResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Serijski_Snimi_SamoPrijenosnice_DT(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal PolazniZag As Integer, ByVal DolazniZag As Integer, ByVal iTip As Byte) As String
        
        ''' <summary>
        ''' DS goes whole in the request with PolazniZag, DolazniZag and the Byte iTip. The String
        ''' outcome waits in the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Serijski_Snimi_SamoPrijenosnice_DT", ReplyAction:="http://tempuri.org/ICloudRM/Serijski_Snimi_SamoPrijenosnice_DTResponse")>  _
        Function BeginSerijski_Snimi_SamoPrijenosnice_DT(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal PolazniZag As Integer, ByVal DolazniZag As Integer, ByVal iTip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the Serijski_Snimi_SamoPrijenosnice_DT reply.
        ''' </summary>
        Function EndSerijski_Snimi_SamoPrijenosnice_DT(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Zags is one string and DS goes whole in the body; iTip is limited to a Byte's range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Serijski_Snimi_DT_ZagID", ReplyAction:="http://tempuri.org/ICloudRM/Serijski_Snimi_DT_ZagIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Serijski_Snimi_DT_ZagID(ByVal Firma As String, ByVal Zags As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte) As String
        
        ''' <summary>
        ''' Firma and Zags are adjacent Strings before the DataSet, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Serijski_Snimi_DT_ZagID", ReplyAction:="http://tempuri.org/ICloudRM/Serijski_Snimi_DT_ZagIDResponse")>  _
        Function BeginSerijski_Snimi_DT_ZagID(ByVal Firma As String, ByVal Zags As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the Serijski_Snimi_DT_ZagID reply.
        ''' </summary>
        Function EndSerijski_Snimi_DT_ZagID(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes a RobnoPrintReportsReq, while PrintReportsKalkulacija takes a
        ''' RobnoPrintReports2Req; a request built for one does not fit the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintReports", ReplyAction:="http://tempuri.org/ICloudRM/PrintReportsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintReports(ByVal request As RobnoPrintReportsReq) As RobnoResponseDS
        
        ''' <summary>
        ''' Sends the RobnoPrintReportsReq object under the PrintReports Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintReports", ReplyAction:="http://tempuri.org/ICloudRM/PrintReportsResponse")>  _
        Function BeginPrintReports(ByVal request As RobnoPrintReportsReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponseDS for PrintReports.
        ''' </summary>
        Function EndPrintReports(ByVal result As System.IAsyncResult) As RobnoResponseDS
        
        ''' <summary>
        ''' Request type is RobnoPrintReports2Req, distinct from PrintReports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintReportsKalkulacija", ReplyAction:="http://tempuri.org/ICloudRM/PrintReportsKalkulacijaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintReportsKalkulacija(ByVal request As RobnoPrintReports2Req) As RobnoResponseDS
        
        ''' <summary>
        ''' Sends the RobnoPrintReports2Req object under the PrintReportsKalkulacija Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintReportsKalkulacija", ReplyAction:="http://tempuri.org/ICloudRM/PrintReportsKalkulacijaResponse")>  _
        Function BeginPrintReportsKalkulacija(ByVal request As RobnoPrintReports2Req, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RobnoResponseDS for PrintReportsKalkulacija.
        ''' </summary>
        Function EndPrintReportsKalkulacija(ByVal result As System.IAsyncResult) As RobnoResponseDS
        
        ''' <summary>
        ''' sMessage is ByRef but not the last parameter; xSort follows it. Message order follows
        ''' this declaration order, so inserting or moving parameters changes the body the service
        ''' must parse. Only sMessage comes back; xSort is input only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_RadniNalog", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalogResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_RadniNalog(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String) As System.Data.DataSet
        
        ''' <summary>
        ''' sMessage and xSort are adjacent Strings, so swapping them compiles. The sMessage given
        ''' here is sent but never updated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_RadniNalog", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalogResponse")>  _
        Function BeginReport_RadniNalog(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Only sMessage appears here because xSort is ByVal and is not part of the reply.
        ''' </summary>
        Function EndReport_RadniNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as Report_RadniNalog, including sMessage before xSort; only the Action
        ''' differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_RadniNalog_Zbirno", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalog_ZbirnoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_RadniNalog_Zbirno(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Keeps sMessage ahead of xSort, matching BeginReport_RadniNalog; only this method's
        ''' Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_RadniNalog_Zbirno", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalog_ZbirnoResponse")>  _
        Function BeginReport_RadniNalog_Zbirno(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_RadniNalog_Zbirno reply.
        ''' </summary>
        Function EndReport_RadniNalog_Zbirno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' No xSort parameter here, unlike Report_RadniNalog.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_RadniNalog_TrebMaterijala", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalog_TrebMaterijalaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_RadniNalog_TrebMaterijala(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID and OtacID are adjacent Integers, and there is no xSort after sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_RadniNalog_TrebMaterijala", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalog_TrebMaterijalaResponse")>  _
        Function BeginReport_RadniNalog_TrebMaterijala(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the TrebMaterijala reply.
        ''' </summary>
        Function EndReport_RadniNalog_TrebMaterijala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sklad1 is an Integer here, where similar report operations take a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_RadniNalog_Jedinicno", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalog_JedinicnoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_RadniNalog_Jedinicno(ByVal Firma As String, ByVal Sklad1 As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sklad1 and OtacID are both Integers and adjacent, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_RadniNalog_Jedinicno", ReplyAction:="http://tempuri.org/ICloudRM/Report_RadniNalog_JedinicnoResponse")>  _
        Function BeginReport_RadniNalog_Jedinicno(ByVal Firma As String, ByVal Sklad1 As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_RadniNalog_Jedinicno reply.
        ''' </summary>
        Function EndReport_RadniNalog_Jedinicno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NozID is the only key, and the service's text comes back in sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_Normativ", ReplyAction:="http://tempuri.org/ICloudRM/Report_NormativResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_Normativ(ByVal Firma As String, ByVal NozID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends NozID with the outgoing sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_Normativ", ReplyAction:="http://tempuri.org/ICloudRM/Report_NormativResponse")>  _
        Function BeginReport_Normativ(ByVal Firma As String, ByVal NozID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_Normativ reply.
        ''' </summary>
        Function EndReport_Normativ(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID and OtacID are adjacent Integers, so a positional swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_Normativ_IzRadnogNaloga", ReplyAction:="http://tempuri.org/ICloudRM/Report_Normativ_IzRadnogNalogaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_Normativ_IzRadnogNaloga(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends ZagID and OtacID in declaration order with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_Normativ_IzRadnogNaloga", ReplyAction:="http://tempuri.org/ICloudRM/Report_Normativ_IzRadnogNalogaResponse")>  _
        Function BeginReport_Normativ_IzRadnogNaloga(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_Normativ_IzRadnogNaloga reply.
        ''' </summary>
        Function EndReport_Normativ_IzRadnogNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Datum cannot be Nothing. DS_SIFRA is sent whole in the request, with its schema, and
        ''' ObrJed is passed as a plain string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Nivelacija_Nova", ReplyAction:="http://tempuri.org/ICloudRM/Nivelacija_NovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Nivelacija_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Skladiste and Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT are adjacent Shorts, so
        ''' swapping them compiles. The DataSet and ObrJed travel with them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Nivelacija_Nova", ReplyAction:="http://tempuri.org/ICloudRM/Nivelacija_NovaResponse")>  _
        Function BeginNivelacija_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer and fills sMessage from the Nivelacija_Nova reply.
        ''' </summary>
        Function EndNivelacija_Nova(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Datum cannot be Nothing, and Sklad is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Nivelacija_UpdateKnjigStanje", ReplyAction:="http://tempuri.org/ICloudRM/Nivelacija_UpdateKnjigStanjeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Nivelacija_UpdateKnjigStanje(ByVal Firma As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal Sklad As Short) As String
        
        ''' <summary>
        ''' Sends ZagID, Datum and Sklad under the Nivelacija_UpdateKnjigStanje Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Nivelacija_UpdateKnjigStanje", ReplyAction:="http://tempuri.org/ICloudRM/Nivelacija_UpdateKnjigStanjeResponse")>  _
        Function BeginNivelacija_UpdateKnjigStanje(ByVal Firma As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal Sklad As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the Nivelacija_UpdateKnjigStanje reply.
        ''' </summary>
        Function EndNivelacija_UpdateKnjigStanje(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' xSort is passed through unchanged to order the report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_Nivelacija", ReplyAction:="http://tempuri.org/ICloudRM/Report_NivelacijaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_Nivelacija(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends ZagID and xSort; the DataSet comes only from EndReport_Nivelacija.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_Nivelacija", ReplyAction:="http://tempuri.org/ICloudRM/Report_NivelacijaResponse")>  _
        Function BeginReport_Nivelacija(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the Report_Nivelacija reply.
        ''' </summary>
        Function EndReport_Nivelacija(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' uProdavnici is a Short, not a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_FaktureZPC", ReplyAction:="http://tempuri.org/ICloudRM/Report_FaktureZPCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_FaktureZPC(ByVal FirmaID As String, ByVal NaDan As Date, ByVal uProdavnici As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' NaDan and uProdavnici go out as given. A Boolean needs CShort under Option Strict, which
        ''' turns True into -1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_FaktureZPC", ReplyAction:="http://tempuri.org/ICloudRM/Report_FaktureZPCResponse")>  _
        Function BeginReport_FaktureZPC(ByVal FirmaID As String, ByVal NaDan As Date, ByVal uProdavnici As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the Report_FaktureZPC reply.
        ''' </summary>
        Function EndReport_FaktureZPC(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Inputs and outputs travel inside XML_RM_ExportRequest and XML_RM_ExportResponse, so this
        ''' signature lists neither.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/XML_RM_Export", ReplyAction:="http://tempuri.org/ICloudRM/XML_RM_ExportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function XML_RM_Export(ByVal request As XML_RM_ExportRequest) As XML_RM_ExportResponse
        
        ''' <summary>
        ''' The XML_RM_ExportRequest object is the only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/XML_RM_Export", ReplyAction:="http://tempuri.org/ICloudRM/XML_RM_ExportResponse")>  _
        Function BeginXML_RM_Export(ByVal request As XML_RM_ExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the XML_RM_ExportResponse for the call begun by BeginXML_RM_Export.
        ''' </summary>
        Function EndXML_RM_Export(ByVal result As System.IAsyncResult) As XML_RM_ExportResponse
        
        ''' <summary>
        ''' Mirrors XML_RM_Export with its own request and reply types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/XML_RM_Import", ReplyAction:="http://tempuri.org/ICloudRM/XML_RM_ImportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function XML_RM_Import(ByVal request As XML_RM_ImportRequest) As XML_RM_ImportResponse
        
        ''' <summary>
        ''' The XML_RM_ImportRequest object is the only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/XML_RM_Import", ReplyAction:="http://tempuri.org/ICloudRM/XML_RM_ImportResponse")>  _
        Function BeginXML_RM_Import(ByVal request As XML_RM_ImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the XML_RM_ImportResponse for the call begun by BeginXML_RM_Import.
        ''' </summary>
        Function EndXML_RM_Import(ByVal result As System.IAsyncResult) As XML_RM_ImportResponse
        
        ''' <summary>
        ''' SamoStanje and PostaviInvNaNula are adjacent Booleans, so a positional swap compiles.
        ''' DS_SIFRA is sent whole in the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Inventura_Nova", ReplyAction:="http://tempuri.org/ICloudRM/Inventura_NovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventura_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByVal SamoStanje As Boolean, ByVal PostaviInvNaNula As Boolean, ByVal VD As Short, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Skladiste and Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT are adjacent Shorts. VD comes
        ''' after the two Booleans, and the DataSet is sent whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Inventura_Nova", ReplyAction:="http://tempuri.org/ICloudRM/Inventura_NovaResponse")>  _
        Function BeginInventura_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByVal SamoStanje As Boolean, ByVal PostaviInvNaNula As Boolean, ByVal VD As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer and fills sMessage from the Inventura_Nova reply.
        ''' </summary>
        Function EndInventura_Nova(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' VD, GK, GNC and the Short that follows them are four Shorts in a row, where a positional
        ''' swap is not caught. DS_Stavke is sent whole, and sMessage comes back after the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_Inventura", ReplyAction:="http://tempuri.org/ICloudRM/Report_InventuraResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_Inventura(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal VD As Short, ByVal GK As Short, ByVal GNC As Short, ByVal Vrsta_0Inv_1Raz_2Niv As Short, ByVal DS_Stavke As System.Data.DataSet, ByVal bPoGrupama As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The four adjacent Shorts keep their synchronous order. DS_Stavke and bPoGrupama follow
        ''' before sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_Inventura", ReplyAction:="http://tempuri.org/ICloudRM/Report_InventuraResponse")>  _
        Function BeginReport_Inventura(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal VD As Short, ByVal GK As Short, ByVal GNC As Short, ByVal Vrsta_0Inv_1Raz_2Niv As Short, ByVal DS_Stavke As System.Data.DataSet, ByVal bPoGrupama As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_Inventura reply.
        ''' </summary>
        Function EndReport_Inventura(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Datum cannot be Nothing, and WithDnevna is a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_KarticaRM", ReplyAction:="http://tempuri.org/ICloudRM/Report_KarticaRMResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_KarticaRM(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sifra and Jezik are both Strings but not adjacent, with Skladiste and WithDnevna between
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_KarticaRM", ReplyAction:="http://tempuri.org/ICloudRM/Report_KarticaRMResponse")>  _
        Function BeginReport_KarticaRM(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_KarticaRM reply.
        ''' </summary>
        Function EndReport_KarticaRM(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Twelve inputs, most of them Shorts (Sklad, SamoSaStanjem, VrstaCijene, VrstaJM,
        ''' ImaLicencuLom, Grupa_Proizvodjac, VPCBruto). A positional slip between them compiles, so
        ''' named arguments are the guard.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_LagerLista", ReplyAction:="http://tempuri.org/ICloudRM/Report_LagerListaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_LagerLista(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Keeps the twelve inputs in synchronous order. VrstaCijene through VPCBruto are five
        ''' Shorts in a row, so one misplaced value still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_LagerLista", ReplyAction:="http://tempuri.org/ICloudRM/Report_LagerListaResponse")>  _
        Function BeginReport_LagerLista(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_LagerLista reply.
        ''' </summary>
        Function EndReport_LagerLista(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The _Byte variant takes and returns wrapper types instead of the long parameter list of
        ''' Report_LagerLista, so the two are called differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_LagerLista_Byte", ReplyAction:="http://tempuri.org/ICloudRM/Report_LagerLista_ByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_LagerLista_Byte(ByVal request As Report_LagerLista_ByteRequest) As Report_LagerLista_ByteResponse
        
        ''' <summary>
        ''' The Report_LagerLista_ByteRequest object is the only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_LagerLista_Byte", ReplyAction:="http://tempuri.org/ICloudRM/Report_LagerLista_ByteResponse")>  _
        Function BeginReport_LagerLista_Byte(ByVal request As Report_LagerLista_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Report_LagerLista_ByteResponse for this Action.
        ''' </summary>
        Function EndReport_LagerLista_Byte(ByVal result As System.IAsyncResult) As Report_LagerLista_ByteResponse
        
        ''' <summary>
        ''' The operation name, as spelled, is part of the message. The two Short parameters are
        ''' adjacent, so passing one for the other compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/ArikalInfo_Partneri", ReplyAction:="http://tempuri.org/ICloudRM/ArikalInfo_PartneriResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArikalInfo_Partneri(ByVal FirmaID As String, ByVal DokTip_0Fakt_1Pred_2PredValidni_3Kalk As Short, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal Sifra As String, ByVal Partner As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Keeps the ArikalInfo spelling of the Action. Sifra and Partner are adjacent Strings, so
        ''' swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/ArikalInfo_Partneri", ReplyAction:="http://tempuri.org/ICloudRM/ArikalInfo_PartneriResponse")>  _
        Function BeginArikalInfo_Partneri(ByVal FirmaID As String, ByVal DokTip_0Fakt_1Pred_2PredValidni_3Kalk As Short, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal Sifra As String, ByVal Partner As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the ArikalInfo_Partneri reply.
        ''' </summary>
        Function EndArikalInfo_Partneri(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat and DoDat are adjacent Dates, and BezVirtNivel is the only Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_TKV", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKVResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_TKV(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal BezVirtNivel As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Jezik is a String and Sklad a Short. The date pair and DnevnaObrada follow in
        ''' synchronous order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_TKV", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKVResponse")>  _
        Function BeginReport_TKV(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal BezVirtNivel As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_TKV reply.
        ''' </summary>
        Function EndReport_TKV(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical in parameters to Report_TKKU; only the Action decides which report runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_TKM", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKMResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_TKM(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' DnevnaObrada and VrstaRobe are adjacent Shorts, so swapping them compiles. Grupe is a
        ''' String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_TKM", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKMResponse")>  _
        Function BeginReport_TKM(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_TKM reply.
        ''' </summary>
        Function EndReport_TKM(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as Report_TKM, distinguished only by its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_TKKU", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKKUResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_TKKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same arguments as BeginReport_TKM; the Begin chosen alone decides the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_TKKU", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKKUResponse")>  _
        Function BeginReport_TKKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_TKKU reply.
        ''' </summary>
        Function EndReport_TKKU(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Like Report_TKV without BezVirtNivel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_TKU", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKUResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_TKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same as BeginReport_TKV without the BezVirtNivel Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_TKU", ReplyAction:="http://tempuri.org/ICloudRM/Report_TKUResponse")>  _
        Function BeginReport_TKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_TKU reply.
        ''' </summary>
        Function EndReport_TKU(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The final Short before sMessage is signed, so negative values are representable and sent
        ''' as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/RM_Statistika", ReplyAction:="http://tempuri.org/ICloudRM/RM_StatistikaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_Statistika(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Knjizeno_0Ne_1Da_2Svi and VS_Minus1Sva are Shorts separated by the isPredracuni Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/RM_Statistika", ReplyAction:="http://tempuri.org/ICloudRM/RM_StatistikaResponse")>  _
        Function BeginRM_Statistika(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the RM_Statistika reply.
        ''' </summary>
        Function EndRM_Statistika(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NizNaloga is one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_Nalozi", ReplyAction:="http://tempuri.org/ICloudRM/Report_NaloziResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_Nalozi(ByVal FirmaID As String, ByVal Jezik As String, ByVal NizNaloga As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Jezik and NizNaloga are adjacent Strings, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_Nalozi", ReplyAction:="http://tempuri.org/ICloudRM/Report_NaloziResponse")>  _
        Function BeginReport_Nalozi(ByVal FirmaID As String, ByVal Jezik As String, ByVal NizNaloga As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_Nalozi reply.
        ''' </summary>
        Function EndReport_Nalozi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Datum cannot be Nothing. Skladiste and VS are adjacent Shorts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_MinMax", ReplyAction:="http://tempuri.org/ICloudRM/Report_MinMaxResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_MinMax(ByVal FirmaID As String, ByVal Jezik As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal WithDnevna As Boolean, ByVal Datum As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Skladiste and VS keep their synchronous order, and nothing here checks that they are not
        ''' swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_MinMax", ReplyAction:="http://tempuri.org/ICloudRM/Report_MinMaxResponse")>  _
        Function BeginReport_MinMax(ByVal FirmaID As String, ByVal Jezik As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal WithDnevna As Boolean, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_MinMax reply.
        ''' </summary>
        Function EndReport_MinMax(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NaDan cannot be Nothing, and VrstaJM is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_StanjeMaterijala", ReplyAction:="http://tempuri.org/ICloudRM/Report_StanjeMaterijalaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_StanjeMaterijala(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal NaDan As Date, ByVal WithDnevna As Boolean, ByVal VrstaJM As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sklad and VrstaJM are Shorts separated by NaDan and WithDnevna.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_StanjeMaterijala", ReplyAction:="http://tempuri.org/ICloudRM/Report_StanjeMaterijalaResponse")>  _
        Function BeginReport_StanjeMaterijala(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal NaDan As Date, ByVal WithDnevna As Boolean, ByVal VrstaJM As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_StanjeMaterijala reply.
        ''' </summary>
        Function EndReport_StanjeMaterijala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Has no skladiste parameter, unlike DajMiNoviBrojDokumenta, so the number the service
        ''' returns is not tied to a warehouse value sent from here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumentaNarudzbaDob", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumentaNarudzbaDobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajMiNoviBrojDokumentaNarudzbaDob(ByVal Firma As String, ByVal godinaDokumenta As Short, ByVal VD As Short) As String
        
        ''' <summary>
        ''' godinaDokumenta and VD are adjacent Shorts, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumentaNarudzbaDob", ReplyAction:="http://tempuri.org/ICloudRM/DajMiNoviBrojDokumentaNarudzbaDobResponse")>  _
        Function BeginDajMiNoviBrojDokumentaNarudzbaDob(ByVal Firma As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the DajMiNoviBrojDokumentaNarudzbaDob reply.
        ''' </summary>
        Function EndDajMiNoviBrojDokumentaNarudzbaDob(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' No Skladiste parameter here, unlike DaLiFakturaSaOvimBrojemVecPostoji; the check is
        ''' limited to the values that are passed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/DaLiNaruzbaDobSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiNaruzbaDobSaOvimBrojemVecPostojiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short) As Short
        
        ''' <summary>
        ''' Sends idZagalavljaZbogModify, BrojDokumenta and Godina; the Short answer comes from the
        ''' End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/DaLiNaruzbaDobSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM/DaLiNaruzbaDobSaOvimBrojemVecPostojiResponse")>  _
        Function BeginDaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Short from the DaLiNaruzbaDobSaOvimBrojemVecPostoji reply.
        ''' </summary>
        Function EndDaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Short
        
        ''' <summary>
        ''' sMessage comes back with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintNarudzbaDOB", ReplyAction:="http://tempuri.org/ICloudRM/PrintNarudzbaDOBResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintNarudzbaDOB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal xSortirano As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends ZagID and xSortirano with the outgoing sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintNarudzbaDOB", ReplyAction:="http://tempuri.org/ICloudRM/PrintNarudzbaDOBResponse")>  _
        Function BeginPrintNarudzbaDOB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal xSortirano As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the PrintNarudzbaDOB reply.
        ''' </summary>
        Function EndPrintNarudzbaDOB(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The operation name, including its spelling, forms the wrapper element and must match the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintNarudzbaDOB_Zbrino", ReplyAction:="http://tempuri.org/ICloudRM/PrintNarudzbaDOB_ZbrinoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintNarudzbaDOB_Zbrino(ByVal FirmaID As String, ByVal Zags As String, ByVal xSortirano As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Zags and xSortirano are adjacent Strings, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintNarudzbaDOB_Zbrino", ReplyAction:="http://tempuri.org/ICloudRM/PrintNarudzbaDOB_ZbrinoResponse")>  _
        Function BeginPrintNarudzbaDOB_Zbrino(ByVal FirmaID As String, ByVal Zags As String, ByVal xSortirano As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the PrintNarudzbaDOB_Zbrino reply.
        ''' </summary>
        Function EndPrintNarudzbaDOB_Zbrino(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String and also fills sMessage, giving two text outputs from one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/NarudzbeDob_Info", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_InfoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarudzbeDob_Info(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal SifraArt As String, ByVal Katbr As String, ByVal Dobavljac As String, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' SifraArt, Katbr and Dobavljac are three adjacent Strings, so any order compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/NarudzbeDob_Info", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_InfoResponse")>  _
        Function BeginNarudzbeDob_Info(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal SifraArt As String, ByVal Katbr As String, ByVal Dobavljac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String and fills sMessage, so the call gives two texts from one reply.
        ''' </summary>
        Function EndNarudzbeDob_Info(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' OdDat and Dodat are adjacent Dates, and Dani and Posto adjacent Integers; swaps within
        ''' either pair compile. SamoOdDobavljaca and ZaokruziKol are adjacent Booleans.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/NarudzbeDob_Auto", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_AutoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarudzbeDob_Auto(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal OdDat As Date, ByVal Dodat As Date, ByVal Dani As Integer, ByVal Posto As Integer, ByVal xNizGrupa As String, ByVal xNizSklad As String, ByVal SamoOdDobavljaca As Boolean, ByVal ZaokruziKol As Boolean, ByVal Dobavljac As String) As String
        
        ''' <summary>
        ''' Dani and Posto are Integers, so a Long value needs CInt and overflows above 2147483647.
        ''' The two list Strings follow in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/NarudzbeDob_Auto", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_AutoResponse")>  _
        Function BeginNarudzbeDob_Auto(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal OdDat As Date, ByVal Dodat As Date, ByVal Dani As Integer, ByVal Posto As Integer, ByVal xNizGrupa As String, ByVal xNizSklad As String, ByVal SamoOdDobavljaca As Boolean, ByVal ZaokruziKol As Boolean, ByVal Dobavljac As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the NarudzbeDob_Auto reply.
        ''' </summary>
        Function EndNarudzbeDob_Auto(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes only ZagID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/NarudzbeDob_PotvrdiSveKolicine", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_PotvrdiSveKolicineResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarudzbeDob_PotvrdiSveKolicine(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' Sends FirmaID and ZagID only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/NarudzbeDob_PotvrdiSveKolicine", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_PotvrdiSveKolicineResponse")>  _
        Function BeginNarudzbeDob_PotvrdiSveKolicine(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the NarudzbeDob_PotvrdiSveKolicine reply.
        ''' </summary>
        Function EndNarudzbeDob_PotvrdiSveKolicine(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same shape as NarudzbeDob_PotvrdiSveKolicine; only the Action separates the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiPotvrdjeneKolicine", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiPotvrdjeneKolicineResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarudzbeDob_PonistiPotvrdjeneKolicine(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' Arguments cannot be told apart from BeginNarudzbeDob_PotvrdiSveKolicine, so the Begin
        ''' chosen alone routes the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiPotvrdjeneKolicine", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiPotvrdjeneKolicineResponse")>  _
        Function BeginNarudzbeDob_PonistiPotvrdjeneKolicine(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the NarudzbeDob_PonistiPotvrdjeneKolicine reply.
        ''' </summary>
        Function EndNarudzbeDob_PonistiPotvrdjeneKolicine(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same shape as the other NarudzbeDob_* operations on ZagID; the Action selects the
        ''' service behaviour.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiNC", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiNCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarudzbeDob_PonistiNC(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' Same two arguments as the other NarudzbeDob_* Begin methods keyed on ZagID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiNC", ReplyAction:="http://tempuri.org/ICloudRM/NarudzbeDob_PonistiNCResponse")>  _
        Function BeginNarudzbeDob_PonistiNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the NarudzbeDob_PonistiNC reply.
        ''' </summary>
        Function EndNarudzbeDob_PonistiNC(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Several adjacent Shorts and Strings make positional mistakes compile silently. The xNiz*
        ''' strings are forwarded unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_NarucenoIsporuceno", ReplyAction:="http://tempuri.org/ICloudRM/Report_NarucenoIsporucenoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_NarucenoIsporuceno(ByVal FirmaID As String, ByVal Jezik As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xNizSklad As String, ByVal xNizDobav As String, ByVal xNizGrupa As String, ByVal Detalji As Short, ByVal xNizZuti As String, ByVal KupcDob As Short, ByVal SamoSaRazlikama As Short, ByVal SamoSNarucenim As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' KupcDob and SamoSaRazlikama are adjacent Shorts, and Detalji is a Short separated from
        ''' them by xNizZuti.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_NarucenoIsporuceno", ReplyAction:="http://tempuri.org/ICloudRM/Report_NarucenoIsporucenoResponse")>  _
        Function BeginReport_NarucenoIsporuceno(ByVal FirmaID As String, ByVal Jezik As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xNizSklad As String, ByVal xNizDobav As String, ByVal xNizGrupa As String, ByVal Detalji As Short, ByVal xNizZuti As String, ByVal KupcDob As Short, ByVal SamoSaRazlikama As Short, ByVal SamoSNarucenim As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_NarucenoIsporuceno reply.
        ''' </summary>
        Function EndReport_NarucenoIsporuceno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Output text here is named sErr and is filled only in the synchronous call or in
        ''' EndKontrolaCijena_PopulateGrid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/KontrolaCijena_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM/KontrolaCijena_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KontrolaCijena_PopulateGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID is the only key sent with FirmaID and sErr. The DataSet and the reply's sErr
        ''' become available only after the callback signals completion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/KontrolaCijena_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM/KontrolaCijena_PopulateGridResponse")>  _
        Function BeginKontrolaCijena_PopulateGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and writes the reply's sErr, so handling copied from sMessage
        ''' operations must read this differently named variable.
        ''' </summary>
        Function EndKontrolaCijena_PopulateGrid(ByRef sErr As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical in shape to PrintFakturaZbirno_Avansne, and nothing at compile time
        ''' distinguishes a call to the wrong one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintFakturaZbirno", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaZbirnoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintFakturaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same arguments as BeginPrintFakturaZbirno_Avansne; dsNiz is sent whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintFakturaZbirno", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaZbirnoResponse")>  _
        Function BeginPrintFakturaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintFakturaZbirno reply.
        ''' </summary>
        Function EndPrintFakturaZbirno(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NizSifriPlu and NizSkladista are adjacent list strings, and OdDat and DoDat adjacent
        ''' Dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_KarticeRM", ReplyAction:="http://tempuri.org/ICloudRM/Report_KarticeRMResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_KarticeRM(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' WithDnevna and Jezik follow the dates, and sMessage is sent only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_KarticeRM", ReplyAction:="http://tempuri.org/ICloudRM/Report_KarticeRMResponse")>  _
        Function BeginReport_KarticeRM(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_KarticeRM reply.
        ''' </summary>
        Function EndReport_KarticeRM(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Wrapper-type variant of Report_KarticeRM; its inputs live in
        ''' Report_KarticeRM_ByteRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_KarticeRM_Byte", ReplyAction:="http://tempuri.org/ICloudRM/Report_KarticeRM_ByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_KarticeRM_Byte(ByVal request As Report_KarticeRM_ByteRequest) As Report_KarticeRM_ByteResponse
        
        ''' <summary>
        ''' The Report_KarticeRM_ByteRequest object is the only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_KarticeRM_Byte", ReplyAction:="http://tempuri.org/ICloudRM/Report_KarticeRM_ByteResponse")>  _
        Function BeginReport_KarticeRM_Byte(ByVal request As Report_KarticeRM_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Report_KarticeRM_ByteResponse for this Action.
        ''' </summary>
        Function EndReport_KarticeRM_Byte(ByVal result As System.IAsyncResult) As Report_KarticeRM_ByteResponse
        
        ''' <summary>
        ''' Stavke is ByRef Decimal. It is sent as input and overwritten with the service's value
        ''' when the call returns, alongside the Integer result. Decimal keeps the base-10 value
        ''' exact across the XML round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/KontrolaPrinta", ReplyAction:="http://tempuri.org/ICloudRM/KontrolaPrintaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KontrolaPrinta(ByVal FirmaID As String, ByVal ID As Integer, ByRef Stavke As Decimal) As Integer
        
        ''' <summary>
        ''' Stavke passed here is outgoing only; its returned value is available only from
        ''' EndKontrolaPrinta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/KontrolaPrinta", ReplyAction:="http://tempuri.org/ICloudRM/KontrolaPrintaResponse")>  _
        Function BeginKontrolaPrinta(ByVal FirmaID As String, ByVal ID As Integer, ByRef Stavke As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Stavke is filled from the reply here, not in the variable passed to Begin.
        ''' </summary>
        Function EndKontrolaPrinta(ByRef Stavke As Decimal, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' NizSkladista, sNizGrupa and the other list strings are passed through as-is. OdDat,
        ''' DoDat and DPO are non-nullable Dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintFakturaZbirna", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaZbirnaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintFakturaZbirna(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal sNizGrupa As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal Vrsta As Short, ByVal NizTipova As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat, DoDat and DPO are three adjacent Dates, so any order compiles. Vrsta is the only
        ''' Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintFakturaZbirna", ReplyAction:="http://tempuri.org/ICloudRM/PrintFakturaZbirnaResponse")>  _
        Function BeginPrintFakturaZbirna(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal sNizGrupa As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal Vrsta As Short, ByVal NizTipova As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the PrintFakturaZbirna reply.
        ''' </summary>
        Function EndPrintFakturaZbirna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same shape as PrintFaktura; only the Action selects the output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/PrintFaktura_Kalk", ReplyAction:="http://tempuri.org/ICloudRM/PrintFaktura_KalkResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintFaktura_Kalk(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Starts PrintFaktura_Kalk with the PrintFaktura argument shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/PrintFaktura_Kalk", ReplyAction:="http://tempuri.org/ICloudRM/PrintFaktura_KalkResponse")>  _
        Function BeginPrintFaktura_Kalk(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet from the PrintFaktura_Kalk reply.
        ''' </summary>
        Function EndPrintFaktura_Kalk(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Seventeen parameters, most of them String. A misplaced string argument, such as two
        ''' account fields swapped, compiles and reaches the service unchanged, so named arguments
        ''' are the guard. OdDat, DoDat, DPO and DatNalog are non-nullable Dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/FakturaZbirna_Knjizi", ReplyAction:="http://tempuri.org/ICloudRM/FakturaZbirna_KnjiziResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FakturaZbirna_Knjizi(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal ObrJed As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KontoKupca As String, ByVal KIFKupca As String, ByVal NizGrupa As String, ByVal xNizTipovaPrimalaca As String, ByVal UpdateFakturePrelazni As Boolean) As String
        
        ''' <summary>
        ''' OdDat, DoDat and DPO are adjacent Dates, and DatNalog is a fourth Date later in the
        ''' list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/FakturaZbirna_Knjizi", ReplyAction:="http://tempuri.org/ICloudRM/FakturaZbirna_KnjiziResponse")>  _
        Function BeginFakturaZbirna_Knjizi(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal ObrJed As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KontoKupca As String, ByVal KIFKupca As String, ByVal NizGrupa As String, ByVal xNizTipovaPrimalaca As String, ByVal UpdateFakturePrelazni As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the FakturaZbirna_Knjizi reply.
        ''' </summary>
        Function EndFakturaZbirna_Knjizi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isUlaz is the only Boolean, and sMessage comes back with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Report_Zadruge", ReplyAction:="http://tempuri.org/ICloudRM/Report_ZadrugeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_Zadruge(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal isUlaz As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends ZagID and isUlaz with the outgoing sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Report_Zadruge", ReplyAction:="http://tempuri.org/ICloudRM/Report_ZadrugeResponse")>  _
        Function BeginReport_Zadruge(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal isUlaz As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the Report_Zadruge reply.
        ''' </summary>
        Function EndReport_Zadruge(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' RM_Statistika2 and RM_Statistika3 each use their own request and reply types, unlike
        ''' RM_Statistika's plain parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/RM_Statistika2", ReplyAction:="http://tempuri.org/ICloudRM/RM_Statistika2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_Statistika2(ByVal request As RM_Statistika2Request) As RM_Statistika2Response
        
        ''' <summary>
        ''' The RM_Statistika2Request object is the only input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/RM_Statistika2", ReplyAction:="http://tempuri.org/ICloudRM/RM_Statistika2Response")>  _
        Function BeginRM_Statistika2(ByVal request As RM_Statistika2Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RM_Statistika2Response for this Action.
        ''' </summary>
        Function EndRM_Statistika2(ByVal result As System.IAsyncResult) As RM_Statistika2Response
        
        ''' <summary>
        ''' Works like RM_Statistika2, but takes RM_Statistika3Request and returns
        ''' RM_Statistika3Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/RM_Statistika3", ReplyAction:="http://tempuri.org/ICloudRM/RM_Statistika3Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_Statistika3(ByVal request As RM_Statistika3Request) As RM_Statistika3Response
        
        ''' <summary>
        ''' Starts RM_Statistika3 with its request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/RM_Statistika3", ReplyAction:="http://tempuri.org/ICloudRM/RM_Statistika3Response")>  _
        Function BeginRM_Statistika3(ByVal request As RM_Statistika3Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the RM_Statistika3Response for this Action.
        ''' </summary>
        Function EndRM_Statistika3(ByVal result As System.IAsyncResult) As RM_Statistika3Response
        
        ''' <summary>
        ''' Takes only FirmaID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/RM_Statistika_Prepare2", ReplyAction:="http://tempuri.org/ICloudRM/RM_Statistika_Prepare2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_Statistika_Prepare2(ByVal FirmaID As String) As String
        
        ''' <summary>
        ''' Sends only FirmaID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/RM_Statistika_Prepare2", ReplyAction:="http://tempuri.org/ICloudRM/RM_Statistika_Prepare2Response")>  _
        Function BeginRM_Statistika_Prepare2(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the RM_Statistika_Prepare2 reply.
        ''' </summary>
        Function EndRM_Statistika_Prepare2(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Datum cannot be Nothing, and DS_SIFRA is sent in full.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_Nova", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_NovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InventuraPeriodicna_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Skladiste and Vrsta_1SveSifre_2NizSifriDT are adjacent Shorts, and DS_SIFRA is sent
        ''' whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_Nova", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_NovaResponse")>  _
        Function BeginInventuraPeriodicna_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Integer and fills sMessage from the InventuraPeriodicna_Nova reply.
        ''' </summary>
        Function EndInventuraPeriodicna_Nova(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Identifies the header by Dok, DatDok and Skladiste rather than by an ID, so all three
        ''' must match the stored values exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiZag", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InventuraPeriodicna_BrisiZag(ByVal Firma As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short) As String
        
        ''' <summary>
        ''' DatDok is sent with its time of day, so 14:30 on a given day is a different value from
        ''' midnight on the same day.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiZag", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiZagResponse")>  _
        Function BeginInventuraPeriodicna_BrisiZag(ByVal Firma As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the InventuraPeriodicna_BrisiZag reply.
        ''' </summary>
        Function EndInventuraPeriodicna_BrisiZag(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Deletes by a single Integer ID, unlike InventuraPeriodicna_BrisiZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiSta", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InventuraPeriodicna_BrisiSta(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Sends only Firma and the Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiSta", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_BrisiStaResponse")>  _
        Function BeginInventuraPeriodicna_BrisiSta(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the InventuraPeriodicna_BrisiSta reply.
        ''' </summary>
        Function EndInventuraPeriodicna_BrisiSta(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The whole DataSet travels in one request, so its size is bounded by the binding's
        ''' quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_SnimiSve", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_SnimiSveResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InventuraPeriodicna_SnimiSve(ByVal Firma As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' DS goes whole in this request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/InventuraPeriodicna_SnimiSve", ReplyAction:="http://tempuri.org/ICloudRM/InventuraPeriodicna_SnimiSveResponse")>  _
        Function BeginInventuraPeriodicna_SnimiSve(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the InventuraPeriodicna_SnimiSve reply.
        ''' </summary>
        Function EndInventuraPeriodicna_SnimiSve(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes only FirmaID and returns a String whose content is set by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM/Sigurica_NC", ReplyAction:="http://tempuri.org/ICloudRM/Sigurica_NCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Sigurica_NC(ByVal FirmaID As String) As String
        
        ''' <summary>
        ''' Sends only FirmaID; the String answer is read from EndSigurica_NC.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM/Sigurica_NC", ReplyAction:="http://tempuri.org/ICloudRM/Sigurica_NCResponse")>  _
        Function BeginSigurica_NC(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String from the Sigurica_NC reply, or rethrows the error of the call begun
        ''' by BeginSigurica_NC.
        ''' </summary>
        Function EndSigurica_NC(ByVal result As System.IAsyncResult) As String
        
    End Interface
    
End Namespace
