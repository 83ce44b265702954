' Declares how the client calls one request-reply service. Each operation appears three times: a
' synchronous method, a Begin method and an End method, and all three share one Action string.
' Inputs travel as strings, numbers, dates, DataSets, a byte array or a single request object.
' Results come back as the function value plus any ByRef string or Boolean; on the async path
' those outputs are delivered only by End. A caller uses either the synchronous method, or Begin
' followed by exactly one End. No state is shared between operations.
Namespace CloudRMServisi2
''' <summary>
''' Client view of the service contract. Each operation has a synchronous method and a Begin/End
''' pair that send the same message. ConfigurationName must match the contract attribute of the
''' client endpoint in the application configuration. Changing that string breaks endpoint lookup,
''' while renaming the interface alone does not. Regenerating the service reference from the service
''' metadata replaces this file, so edits made here are lost.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi2.ICloudRMServisi2")>  _
Public Interface ICloudRMServisi2
    
    ''' <summary>
    ''' Action and ReplyAction are the SOAP action headers the service dispatches on. They must
    ''' match the server exactly, including case and the tempuri.org namespace, or the service
    ''' rejects the message as an unsupported action. No FaultContract is declared, so service
    ''' faults reach the caller as untyped FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/CjenDobavljaca_PopulateCBO", ReplyAction:="http://tempuri.org/ICloudRMServisi2/CjenDobavljaca_PopulateCBOResponse")>  _
    Function CjenDobavljaca_PopulateCBO(ByVal FirmaID As String) As System.Data.DataSet
    
    ''' <summary>
    ''' AsyncPattern marks this as the Begin half. WCF pairs it with the End method of the same name
    ''' and the same Action, which is why End carries no attribute of its own. The callback runs
    ''' once the reply arrives, and asyncState comes back as IAsyncResult.AsyncState.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/CjenDobavljaca_PopulateCBO", ReplyAction:="http://tempuri.org/ICloudRMServisi2/CjenDobavljaca_PopulateCBOResponse")>  _
    Function BeginCjenDobavljaca_PopulateCBO(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Call End exactly once for each Begin, passing the IAsyncResult that Begin returned. It
    ''' blocks until the reply is in. Communication errors, timeouts and service faults are thrown
    ''' here, not from Begin.
    ''' </summary>
    Function EndCjenDobavljaca_PopulateCBO(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' sErr is ByRef, so WCF sends the caller's current value with the request and writes the
    ''' reply's value back into the caller's variable when the call returns. The DataSet result and
    ''' the new sErr come from the same reply, so read both after each call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/KontrolaCijena_PopulateGrid_ZaFakture", ReplyAction:="http://tempuri.org/ICloudRMServisi2/KontrolaCijena_PopulateGrid_ZaFaktureResponse")>  _
    Function KontrolaCijena_PopulateGrid_ZaFakture(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String) As System.Data.DataSet
    
    ''' <summary>
    ''' Begin returns before any reply exists. The sErr given here only supplies the value sent in
    ''' the request, and the value the service returns has to be taken from the sErr argument of the
    ''' End call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/KontrolaCijena_PopulateGrid_ZaFakture", ReplyAction:="http://tempuri.org/ICloudRMServisi2/KontrolaCijena_PopulateGrid_ZaFaktureResponse")>  _
    Function BeginKontrolaCijena_PopulateGrid_ZaFakture(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End methods list their ByRef outputs before the IAsyncResult, as the async pattern requires.
    ''' Keep this order in step with the Begin method.
    ''' </summary>
    Function EndKontrolaCijena_PopulateGrid_ZaFakture(ByRef sErr As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Unlike most operations here, the inputs arrive inside one request object and the output
    ''' comes back as one response object, with no separate parameters or ByRef outputs. Whatever
    ''' the service returns has to be read from the ResponseDT.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_RadniNaloziServisa", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_RadniNaloziServisaResponse")>  _
    Function Report_RadniNaloziServisa(ByVal request As ServisiRequest2) As ResponseDT
    
    ''' <summary>
    ''' Begin returns at once with an IAsyncResult. The callback may run on a thread other than the
    ''' caller's, so code that updates UI controls from it has to marshal back to the UI thread
    ''' first.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_RadniNaloziServisa", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_RadniNaloziServisaResponse")>  _
    Function BeginReport_RadniNaloziServisa(ByVal request As ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Calling End from inside the callback does not wait, because the callback runs only after the
    ''' reply is in. Calling End earlier blocks the calling thread until the reply arrives or the
    ''' call times out.
    ''' </summary>
    Function EndReport_RadniNaloziServisa(ByVal result As System.IAsyncResult) As ResponseDT
    
    ''' <summary>
    ''' The whole DataSet, including its schema and every row, is serialized into this one request
    ''' message. A large import therefore counts against the binding's message size and send timeout
    ''' limits. The String result is the only output, because the operation declares no ByRef
    ''' parameters.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_RENNOVEL", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_RENNOVELResponse")>  _
    Function Kalkulacije_ImportDS_RENNOVEL(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
    
    ''' <summary>
    ''' The Begin parameter list must mirror the synchronous one in name, type and order, and end
    ''' with callback and asyncState. WCF builds both methods into a single operation because they
    ''' share the Action, and it checks that their parameters agree.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_RENNOVEL", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_RENNOVELResponse")>  _
    Function BeginKalkulacije_ImportDS_RENNOVEL(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndKalkulacije_ImportDS_RENNOVEL(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' VS is Byte here, while the other DataSet imports declare it as Short. This operation
    ''' therefore accepts only 0 to 255. For example, a Short variable holding 300 cannot be
    ''' converted to Byte and throws OverflowException in the caller before any message is sent.
    ''' Keep the type as declared so it still matches the service's schema.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_GS", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_GSResponse")>  _
    Function Kalkulacije_ImportDS_GS(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Byte, ByVal myGNC As Short, ByVal myGZ As Short) As String
    
    ''' <summary>
    ''' VS stays Byte in this Begin as well. A Begin whose parameter types differ from the
    ''' synchronous method would no longer line up with it as one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_GS", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_GSResponse")>  _
    Function BeginKalkulacije_ImportDS_GS(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Byte, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The String returned here is the same value the synchronous call would have returned from the
    ''' same reply.
    ''' </summary>
    Function EndKalkulacije_ImportDS_GS(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The byte array is sent whole in a single message, so its length plus the other fields must
    ''' fit within the binding's receive limit on the service side. Datum travels as an xs:dateTime
    ''' value, and its DateTimeKind decides whether a time-zone offset is written. A Local value
    ''' therefore carries the client machine's offset.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/RadniNalog_ImportByte_GS", ReplyAction:="http://tempuri.org/ICloudRMServisi2/RadniNalog_ImportByte_GSResponse")>  _
    Function RadniNalog_ImportByte_GS(ByVal FirmaID As String, ByVal data() As Byte, ByVal SkladID As Short, ByVal SkladID2 As Short, ByVal VS2 As Byte, ByVal Kupac As String, ByVal Datum As Date, ByVal ObrJed As String, ByVal PoUgovoru As Integer) As String
    
    ''' <summary>
    ''' The argument order is the same as in the synchronous call: the two Short warehouse IDs, then
    ''' VS2 as Byte, then the strings, the date and the Integer. The callback and asyncState come
    ''' last.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/RadniNalog_ImportByte_GS", ReplyAction:="http://tempuri.org/ICloudRMServisi2/RadniNalog_ImportByte_GSResponse")>  _
    Function BeginRadniNalog_ImportByte_GS(ByVal FirmaID As String, ByVal data() As Byte, ByVal SkladID As Short, ByVal SkladID2 As Short, ByVal VS2 As Byte, ByVal Kupac As String, ByVal Datum As Date, ByVal ObrJed As String, ByVal PoUgovoru As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndRadniNalog_ImportByte_GS(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Each parameter name becomes an element name in the request body, and the service matches
    ''' those elements by name and case. Renaming UCD, Dok or DatDok here, even only by case, means
    ''' the service no longer receives that value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeNaimenovanja", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeNaimenovanjaResponse")>  _
    Function Kalkulacije_GenerisanjeNaimenovanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal UCD As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal Dok As String, ByVal DatDok As Date) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeNaimenovanja", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeNaimenovanjaResponse")>  _
    Function BeginKalkulacije_GenerisanjeNaimenovanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal UCD As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End returns the String from the reply. Any communication error or service fault for the
    ''' request started by Begin surfaces from this End call.
    ''' </summary>
    Function EndKalkulacije_GenerisanjeNaimenovanja(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' This operation spells the parameter "vs" in lower case, while other operations use "VS".
    ''' Each spelling is the element name for its own operation, so leave them as they are rather
    ''' than making them consistent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteResponse")>  _
    Function Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal FirmaID As String, ByVal izKalkID As Integer, ByVal NaSkladistu As Short, ByVal vs As Short) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteResponse")>  _
    Function BeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal FirmaID As String, ByVal izKalkID As Integer, ByVal NaSkladistu As Short, ByVal vs As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' zagID and otacZagID are both Integer. A call that swaps the two arguments still compiles and
    ''' sends the IDs in the wrong fields, and nothing on the client side reports it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/RadniNalozi_GenerisanjeSkarta", ReplyAction:="http://tempuri.org/ICloudRMServisi2/RadniNalozi_GenerisanjeSkartaResponse")>  _
    Function RadniNalozi_GenerisanjeSkarta(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/RadniNalozi_GenerisanjeSkarta", ReplyAction:="http://tempuri.org/ICloudRMServisi2/RadniNalozi_GenerisanjeSkartaResponse")>  _
    Function BeginRadniNalozi_GenerisanjeSkarta(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The result is the String from the reply. This operation has no ByRef outputs, so End takes
    ''' only the IAsyncResult.
    ''' </summary>
    Function EndRadniNalozi_GenerisanjeSkarta(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Takes a ServisiRequest3 and returns a RobnoResponseByte. The following operation uses the
    ''' same two types, so any change to either type affects both calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/PopulateGridInventureStaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PopulateGridInventureStaByteResponse")>  _
    Function PopulateGridInventureStaByte(ByVal request As ServisiRequest3) As RobnoResponseByte
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/PopulateGridInventureStaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PopulateGridInventureStaByteResponse")>  _
    Function BeginPopulateGridInventureStaByte(ByVal request As ServisiRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPopulateGridInventureStaByte(ByVal result As System.IAsyncResult) As RobnoResponseByte
    
    ''' <summary>
    ''' Shares its request and response types with the operation above. The two messages differ only
    ''' in their Action, which decides what the service runs for the same request shape.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/PopulateGridNivelacijeStaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PopulateGridNivelacijeStaByteResponse")>  _
    Function PopulateGridNivelacijeStaByte(ByVal request As ServisiRequest3) As RobnoResponseByte
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/PopulateGridNivelacijeStaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PopulateGridNivelacijeStaByteResponse")>  _
    Function BeginPopulateGridNivelacijeStaByte(ByVal request As ServisiRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End hands back the RobnoResponseByte built from the reply. Reading its contents is left to
    ''' the caller.
    ''' </summary>
    Function EndPopulateGridNivelacijeStaByte(ByVal result As System.IAsyncResult) As RobnoResponseByte
    
    ''' <summary>
    ''' This is the only operation with a ByRef Boolean output. isZip is sent with the request and
    ''' replaced by the reply's value, and it describes the byte array returned in the same reply.
    ''' The five String parameters come before naDan, and a call that mixes up their order still
    ''' compiles.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_WizardStavkiByte", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_WizardStavkiByteResponse")>  _
    Function NarudzbeDobavljaca_WizardStavkiByte(ByVal FirmaID As String, ByVal Dobavljac As String, ByVal Skladiste As Short, ByVal xNizProizvodjaca As String, ByVal xNizUvoznika As String, ByVal xNizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal naDan As Date, ByVal juzer As String, ByVal myGNC As Short, ByVal myGK As Short, ByVal myGZ As Short, ByRef isZip As Boolean) As Byte()
    
    ''' <summary>
    ''' isZip sits between the last Short and the callback, matching its place in the synchronous
    ''' list. Its value here is only what gets sent in the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_WizardStavkiByte", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_WizardStavkiByteResponse")>  _
    Function BeginNarudzbeDobavljaca_WizardStavkiByte(ByVal FirmaID As String, ByVal Dobavljac As String, ByVal Skladiste As Short, ByVal xNizProizvodjaca As String, ByVal xNizUvoznika As String, ByVal xNizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal naDan As Date, ByVal juzer As String, ByVal myGNC As Short, ByVal myGK As Short, ByVal myGZ As Short, ByRef isZip As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The isZip set here belongs to the bytes returned by this same End call. Read it from this
    ''' call, not from the variable that was passed to Begin.
    ''' </summary>
    Function EndNarudzbeDobavljaca_WizardStavkiByte(ByRef isZip As Boolean, ByVal result As System.IAsyncResult) As Byte()
    
    ''' <summary>
    ''' Takes two strings and returns a DataSet. The operation has no ByRef output, so any message
    ''' from the service has to come inside the returned DataSet or as a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_DetaljiZamjenskog", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_DetaljiZamjenskogResponse")>  _
    Function NarudzbeDobavljaca_DetaljiZamjenskog(ByVal FirmaID As String, ByVal Sifra As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_DetaljiZamjenskog", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_DetaljiZamjenskogResponse")>  _
    Function BeginNarudzbeDobavljaca_DetaljiZamjenskog(ByVal FirmaID As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndNarudzbeDobavljaca_DetaljiZamjenskog(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' This operation and the five below it share the same shape: FirmaID, an Integer ID and a
    ''' ByRef sMessage, returning a DataSet. Only the Action decides which one the service runs.
    ''' When adding a similar operation, change both Action strings and the method names together.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniList", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniListResponse")>  _
    Function Report_UCD_RazduzniList(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniList", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniListResponse")>  _
    Function BeginReport_UCD_RazduzniList(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Both outputs come from the same reply: sMessage is written before End returns the DataSet.
    ''' If End throws, the DataSet is not returned and sMessage cannot be relied on.
    ''' </summary>
    Function EndReport_UCD_RazduzniList(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Same shape as the operation above. A call that points at the wrong method of this group
    ''' still compiles and returns a DataSet, so the client cannot catch the mix-up by type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniListDodatni", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniListDodatniResponse")>  _
    Function Report_UCD_RazduzniListDodatni(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniListDodatni", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_RazduzniListDodatniResponse")>  _
    Function BeginReport_UCD_RazduzniListDodatni(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndReport_UCD_RazduzniListDodatni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaMaterijala", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaMaterijalaResponse")>  _
    Function Report_UCD_EvidencijaMaterijala(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaMaterijala", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaMaterijalaResponse")>  _
    Function BeginReport_UCD_EvidencijaMaterijala(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndReport_UCD_EvidencijaMaterijala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' The parameter list matches the rest of the group. The ByRef sMessage value sent in the
    ''' request travels to the service as well, not only back from it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_FakturaSpecKompProizvoda", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_FakturaSpecKompProizvodaResponse")>  _
    Function Report_UCD_FakturaSpecKompProizvoda(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_FakturaSpecKompProizvoda", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_FakturaSpecKompProizvodaResponse")>  _
    Function BeginReport_UCD_FakturaSpecKompProizvoda(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndReport_UCD_FakturaSpecKompProizvoda(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaGotovih", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaGotovihResponse")>  _
    Function Report_UCD_EvidencijaGotovih(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaGotovih", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_EvidencijaGotovihResponse")>  _
    Function BeginReport_UCD_EvidencijaGotovih(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndReport_UCD_EvidencijaGotovih(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' This is the last member of the group. Its End also puts sMessage before the IAsyncResult.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_ObracunCarineKodFakture", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_ObracunCarineKodFaktureResponse")>  _
    Function Report_UCD_ObracunCarineKodFakture(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_ObracunCarineKodFakture", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_ObracunCarineKodFaktureResponse")>  _
    Function BeginReport_UCD_ObracunCarineKodFakture(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndReport_UCD_ObracunCarineKodFakture(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Unlike the group above, this operation takes two Integer IDs, ostID and then otacID.
    ''' Swapping them compiles without complaint and sends each value under the other's element
    ''' name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_Skart", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_SkartResponse")>  _
    Function Report_UCD_Skart(ByVal FirmaID As String, ByVal ostID As Integer, ByVal otacID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Report_UCD_Skart", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Report_UCD_SkartResponse")>  _
    Function BeginReport_UCD_Skart(ByVal FirmaID As String, ByVal ostID As Integer, ByVal otacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndReport_UCD_Skart(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Nacin is a Short sent as a number. The client accepts any Short, from -32768 to 32767, so
    ''' checking the range is left to the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/UCD_GridPoCarinskimTarifama", ReplyAction:="http://tempuri.org/ICloudRMServisi2/UCD_GridPoCarinskimTarifamaResponse")>  _
    Function UCD_GridPoCarinskimTarifama(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Nacin As Short) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/UCD_GridPoCarinskimTarifama", ReplyAction:="http://tempuri.org/ICloudRMServisi2/UCD_GridPoCarinskimTarifamaResponse")>  _
    Function BeginUCD_GridPoCarinskimTarifama(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Nacin As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndUCD_GridPoCarinskimTarifama(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' The first parameter is named Firma, not FirmaID. Because the parameter name is the element
    ''' name on the wire, it has to stay Firma for the service to receive the value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/UCD_PrintUlazSpedicija", ReplyAction:="http://tempuri.org/ICloudRMServisi2/UCD_PrintUlazSpedicijaResponse")>  _
    Function UCD_PrintUlazSpedicija(ByVal Firma As String, ByVal ZagID As Integer) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/UCD_PrintUlazSpedicija", ReplyAction:="http://tempuri.org/ICloudRMServisi2/UCD_PrintUlazSpedicijaResponse")>  _
    Function BeginUCD_PrintUlazSpedicija(ByVal Firma As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndUCD_PrintUlazSpedicija(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Uses Firma like the operation above, adds an Integer OtacID, and returns sMessage by
    ''' reference alongside the DataSet.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/UCD_PrintKomentar", ReplyAction:="http://tempuri.org/ICloudRMServisi2/UCD_PrintKomentarResponse")>  _
    Function UCD_PrintKomentar(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/UCD_PrintKomentar", ReplyAction:="http://tempuri.org/ICloudRMServisi2/UCD_PrintKomentarResponse")>  _
    Function BeginUCD_PrintKomentar(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' sMessage comes before the IAsyncResult, as in every End method here that carries a ByRef
    ''' output.
    ''' </summary>
    Function EndUCD_PrintKomentar(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Takes Firma and ZagID and returns a DataSet. The result is the only output.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/KonsolidacijaPomocneEvidencije", ReplyAction:="http://tempuri.org/ICloudRMServisi2/KonsolidacijaPomocneEvidencijeResponse")>  _
    Function KonsolidacijaPomocneEvidencije(ByVal Firma As String, ByVal ZagID As Integer) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/KonsolidacijaPomocneEvidencije", ReplyAction:="http://tempuri.org/ICloudRMServisi2/KonsolidacijaPomocneEvidencijeResponse")>  _
    Function BeginKonsolidacijaPomocneEvidencije(ByVal Firma As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndKonsolidacijaPomocneEvidencije(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' iVD is a Short that follows two Integer IDs. zagID and otacZagID use lower-case first
    ''' letters, which have to be kept as written.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/FEFO4_ProvjeraUnesenePomocneEvidencije", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FEFO4_ProvjeraUnesenePomocneEvidencijeResponse")>  _
    Function FEFO4_ProvjeraUnesenePomocneEvidencije(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal iVD As Short) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/FEFO4_ProvjeraUnesenePomocneEvidencije", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FEFO4_ProvjeraUnesenePomocneEvidencijeResponse")>  _
    Function BeginFEFO4_ProvjeraUnesenePomocneEvidencije(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal iVD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndFEFO4_ProvjeraUnesenePomocneEvidencije(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Returns an Integer plus a ByRef sMsg. The parameter name VrstaSkldista is the element name
    ''' the service reads, so its spelling has to stay as written. isNew and PostojeciID are sent
    ''' together as two separate fields.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/FaktServisi_NovaFakturaMP_Od_JednogPredracuna", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FaktServisi_NovaFakturaMP_Od_JednogPredracunaResponse")>  _
    Function FaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByRef sMsg As String) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/FaktServisi_NovaFakturaMP_Od_JednogPredracuna", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FaktServisi_NovaFakturaMP_Od_JednogPredracunaResponse")>  _
    Function BeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End writes sMsg and then returns the Integer from the reply. Both describe the same request,
    ''' so read them together.
    ''' </summary>
    Function EndFaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' This list is the same as the operation above except that izNarudzbeJe is inserted before
    ''' sMsg. A call copied from the other operation has one argument too few and fails to compile,
    ''' instead of silently shifting values.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/FaktServis_NovaIzKorpe", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FaktServis_NovaIzKorpeResponse")>  _
    Function FaktServis_NovaIzKorpe(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/FaktServis_NovaIzKorpe", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FaktServis_NovaIzKorpeResponse")>  _
    Function BeginFaktServis_NovaIzKorpe(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' As above, sMsg is filled in from the reply before the Integer is returned.
    ''' </summary>
    Function EndFaktServis_NovaIzKorpe(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' Sends a DataSet and an OrderField string and receives a new DataSet. The DataSet passed in
    ''' travels whole, so its size counts toward the request message limit.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/PrintKalkulacijaZbirno", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PrintKalkulacijaZbirnoResponse")>  _
    Function PrintKalkulacijaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/PrintKalkulacijaZbirno", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PrintKalkulacijaZbirnoResponse")>  _
    Function BeginPrintKalkulacijaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPrintKalkulacijaZbirno(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' POPUSTPOS is Decimal, so a value such as 12.5 is sent exactly as 12.5 in xs:decimal form,
    ''' with no binary floating-point rounding. VrstaOsnovice follows as a Short.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Fakture_GlobalniPopust", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Fakture_GlobalniPopustResponse")>  _
    Function Fakture_GlobalniPopust(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NAZIVPOPUSTA As String, ByVal POPUSTPOS As Decimal, ByVal VrstaOsnovice As Short) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Fakture_GlobalniPopust", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Fakture_GlobalniPopustResponse")>  _
    Function BeginFakture_GlobalniPopust(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NAZIVPOPUSTA As String, ByVal POPUSTPOS As Decimal, ByVal VrstaOsnovice As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndFakture_GlobalniPopust(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Takes a ServisiRequest4 and returns a ResponseDT, the same response type as
    ''' Report_RadniNaloziServisa. Code that reads ResponseDT can therefore be shared between the
    ''' two operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Predracuni_KontrolaRaspolozivostiArtikala", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Predracuni_KontrolaRaspolozivostiArtikalaResponse")>  _
    Function Predracuni_KontrolaRaspolozivostiArtikala(ByVal request As ServisiRequest4) As ResponseDT
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Predracuni_KontrolaRaspolozivostiArtikala", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Predracuni_KontrolaRaspolozivostiArtikalaResponse")>  _
    Function BeginPredracuni_KontrolaRaspolozivostiArtikala(ByVal request As ServisiRequest4, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPredracuni_KontrolaRaspolozivostiArtikala(ByVal result As System.IAsyncResult) As ResponseDT
    
    ''' <summary>
    ''' The request type here is ServisReqNP. The response is RobnoResponseByte, the same type
    ''' returned by the two operations that take ServisiRequest3.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/FaktureNaciniPlacanja_Pivotkontrola", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FaktureNaciniPlacanja_PivotkontrolaResponse")>  _
    Function FaktureNaciniPlacanja_Pivotkontrola(ByVal request As ServisReqNP) As RobnoResponseByte
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/FaktureNaciniPlacanja_Pivotkontrola", ReplyAction:="http://tempuri.org/ICloudRMServisi2/FaktureNaciniPlacanja_PivotkontrolaResponse")>  _
    Function BeginFaktureNaciniPlacanja_Pivotkontrola(ByVal request As ServisReqNP, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndFaktureNaciniPlacanja_Pivotkontrola(ByVal result As System.IAsyncResult) As RobnoResponseByte
    
    ''' <summary>
    ''' OdDatuma and DoDatuma are both Date, and a call with the two swapped still compiles. Each is
    ''' sent with its own DateTimeKind. Skladista is a single String, so any list it carries has to
    ''' be packed into that string by the caller.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/IKULObrazac_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi2/IKULObrazac_ReportResponse")>  _
    Function IKULObrazac_Report(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal Skladista As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/IKULObrazac_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi2/IKULObrazac_ReportResponse")>  _
    Function BeginIKULObrazac_Report(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal Skladista As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndIKULObrazac_Report(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Sends the DataSet DSSource and gets back a different DataSet, plus a ByRef sMessage. Both
    ''' the request and the reply carry full DataSets, so both directions count against the size
    ''' limits.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/PrintReports_LabeleAkcijske", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PrintReports_LabeleAkcijskeResponse")>  _
    Function PrintReports_LabeleAkcijske(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/PrintReports_LabeleAkcijske", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PrintReports_LabeleAkcijskeResponse")>  _
    Function BeginPrintReports_LabeleAkcijske(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPrintReports_LabeleAkcijske(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Same shape as the report operations above, except that the Integer parameter is named ZagID,
    ''' not ID, and that name is what goes on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/PrintFaktura_NalogBlagajni", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PrintFaktura_NalogBlagajniResponse")>  _
    Function PrintFaktura_NalogBlagajni(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/PrintFaktura_NalogBlagajni", ReplyAction:="http://tempuri.org/ICloudRMServisi2/PrintFaktura_NalogBlagajniResponse")>  _
    Function BeginPrintFaktura_NalogBlagajni(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPrintFaktura_NalogBlagajni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Has the same seven parameters as Kalkulacije_ImportDS_RENNOVEL, with VS as Short. Several
    ''' import operations below repeat this list, and only the Action and the method name tell them
    ''' apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_SimpleResponse")>  _
    Function Kalkulacije_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_SimpleResponse")>  _
    Function BeginKalkulacije_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndKalkulacije_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Identical parameter list to the operation above, under its own Action. The returned String
    ''' is the only output.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Fakture_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Fakture_ImportDS_Excel_SimpleResponse")>  _
    Function Fakture_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Fakture_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Fakture_ImportDS_Excel_SimpleResponse")>  _
    Function BeginFakture_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndFakture_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The same seven-parameter list again. A call sent to the wrong import still compiles, because
    ''' the types match exactly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_JalteVex", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_JalteVexResponse")>  _
    Function Kalkulacije_ImportDS_Excel_JalteVex(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_JalteVex", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Kalkulacije_ImportDS_Excel_JalteVexResponse")>  _
    Function BeginKalkulacije_ImportDS_Excel_JalteVex(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndKalkulacije_ImportDS_Excel_JalteVex(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Extends the shared import list with DATDOK as Date and Valuta as String at the end. DATDOK
    ''' is written in capitals, and the service matches that casing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_ImportDS_Excel_SimpleResponse")>  _
    Function NarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal DATDOK As Date, ByVal Valuta As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeDobavljaca_ImportDS_Excel_SimpleResponse")>  _
    Function BeginNarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal DATDOK As Date, ByVal Valuta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndNarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Uses the plain seven-parameter import list, without the two extra fields of the operation
    ''' above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeKupaca_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeKupaca_ImportDS_Excel_SimpleResponse")>  _
    Function NarudzbeKupaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/NarudzbeKupaca_ImportDS_Excel_Simple", ReplyAction:="http://tempuri.org/ICloudRMServisi2/NarudzbeKupaca_ImportDS_Excel_SimpleResponse")>  _
    Function BeginNarudzbeKupaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndNarudzbeKupaca_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Takes only FirmaID and ZagID and returns a String. The call still waits for the reply,
    ''' because the operation is request-reply and not one-way.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Ostali_ZamjeniUlazIzlaz", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Ostali_ZamjeniUlazIzlazResponse")>  _
    Function Ostali_ZamjeniUlazIzlaz(ByVal FirmaID As String, ByVal ZagID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Ostali_ZamjeniUlazIzlaz", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Ostali_ZamjeniUlazIzlazResponse")>  _
    Function BeginOstali_ZamjeniUlazIzlaz(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndOstali_ZamjeniUlazIzlaz(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' SkladID is Integer here, while the import operations declare it as Short. A value such as
    ''' 40000 fits this call but would overflow a Short warehouse parameter elsewhere. Datum is sent
    ''' with its DateTimeKind.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi2/Ostali_OdLagera", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Ostali_OdLageraResponse")>  _
    Function Ostali_OdLagera(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi2/Ostali_OdLagera", ReplyAction:="http://tempuri.org/ICloudRMServisi2/Ostali_OdLageraResponse")>  _
    Function BeginOstali_OdLagera(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End returns the String from the reply. Call it exactly once with the IAsyncResult that
    ''' BeginOstali_OdLagera returned.
    ''' </summary>
    Function EndOstali_OdLagera(ByVal result As System.IAsyncResult) As String
End Interface

End Namespace
