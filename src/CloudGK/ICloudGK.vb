' Declares the client-side WCF contract through which the program calls the remote ICloudGK
' service. Each operation appears once as a blocking call and once as a Begin/End pair in the
' asynchronous programming model, and both forms share one SOAP Action, so the service sees a
' single operation. Arguments and results travel as primitives, DataSets, DataTables, byte arrays
' and a few request/response types. ByRef parameters go to the service and come back in the reply;
' in the async form they come back only through the End method's ByRef parameters. A caller must
' hand Begin's IAsyncResult to the matching End to get the result or fault, except for the four
' IsOneWay operations, which expect no reply.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudGK.ICloudGK")>  _
    Public Interface ICloudGK
        
        ''' <summary>
        ''' Blocking call: the thread waits until the String reply arrives or the binding's send
        ''' timeout expires. WCF pairs this method with BeginSS_INV_Knjizi by name and needs both to
        ''' carry the same Action and ReplyAction. If either string is edited, edit the other the
        ''' same way, or the contract no longer validates when the channel is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SS_INV_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/SS_INV_KnjiziResponse")>  _
        Function SS_INV_Knjizi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String) As String
        
        ''' <summary>
        ''' Starts the same exchange without blocking. The callback runs when the reply arrives, and
        ''' asyncState is handed back unchanged through IAsyncResult.AsyncState. The IAsyncResult
        ''' this returns must later go to EndSS_INV_Knjizi, the only place the String result or any
        ''' fault becomes visible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SS_INV_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/SS_INV_KnjiziResponse")>  _
        Function BeginSS_INV_Knjizi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no attribute; WCF finds each one from its Begin partner's name.
        ''' Calling it before the reply has arrived blocks the calling thread. It rethrows a
        ''' FaultException or communication error raised during the exchange, and it should be
        ''' called once per Begin.
        ''' </summary>
        Function EndSS_INV_Knjizi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes the same FirmaID and ZagID key as SS_INV_Knjizi, without Jezik. The String reply
        ''' and any fault are the only outputs, because this operation has no ByRef parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SS_INV_Vrati", ReplyAction:="http://tempuri.org/ICloudGK/SS_INV_VratiResponse")>  _
        Function SS_INV_Vrati(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' Same pattern as BeginSS_INV_Knjizi: only the two key values are sent, followed by the
        ''' callback and the state object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SS_INV_Vrati", ReplyAction:="http://tempuri.org/ICloudGK/SS_INV_VratiResponse")>  _
        Function BeginSS_INV_Vrati(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSS_INV_Vrati(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Widest call in this group: fifteen ByVal inputs, including the whole DSSTA DataSet, plus
        ''' sMessage ByRef, so one reply carries both the Integer result and a new sMessage. DatDok
        ''' and DPO travel as xs:dateTime. The DataSet is serialized together with its schema, so a
        ''' large table can exceed the binding's maxReceivedMessageSize and fail before the service
        ''' sees the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UF_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/UF_SnimiResponse")>  _
        Function UF_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DokBrojKalk As String, ByVal DatDok As Date, ByVal PomDok As String, ByVal Partner As String, ByVal IznosSAPDV As Decimal, ByVal PDVDa As Decimal, ByVal PDVNe As Decimal, ByVal ObrJed As String, ByVal DPO As Date, ByVal DSSTA As System.Data.DataSet, ByVal IsNew As Boolean, ByVal Oznaka As String, ByVal Narudzba As String, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Takes all sixteen values of the blocking form, then callback and asyncState. The value
        ''' the service sends back for sMessage is delivered only by EndUF_Snimi; the variable
        ''' passed here is not updated when the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UF_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/UF_SnimiResponse")>  _
        Function BeginUF_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DokBrojKalk As String, ByVal DatDok As Date, ByVal PomDok As String, ByVal Partner As String, ByVal IznosSAPDV As Decimal, ByVal PDVDa As Decimal, ByVal PDVNe As Decimal, ByVal ObrJed As String, ByVal DPO As Date, ByVal DSSTA As System.Data.DataSet, ByVal IsNew As Boolean, ByVal Oznaka As String, ByVal Narudzba As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Follows WCF's async rule: ByRef outputs come first and the IAsyncResult last. sMessage
        ''' receives the reply's text, and the Integer is the function result.
        ''' </summary>
        Function EndUF_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Same FirmaID/ZagID input shape as SS_INV_Vrati. Because this is request-reply, the
        ''' caller gets the String only after the service has finished its work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UF_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/UF_BrisiResponse")>  _
        Function UF_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UF_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/UF_BrisiResponse")>  _
        Function BeginUF_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUF_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a DataSet for one FirmaID/ZagID key, with sMessage updated from the same reply.
        ''' If the service sends a null DataSet, it deserializes to Nothing, so callers should test
        ''' the result before reading tables from it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UF_Load", ReplyAction:="http://tempuri.org/ICloudGK/UF_LoadResponse")>  _
        Function UF_Load(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' sMessage is passed in here as the starting value; the returned text appears only through
        ''' EndUF_Load's ByRef sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UF_Load", ReplyAction:="http://tempuri.org/ICloudGK/UF_LoadResponse")>  _
        Function BeginUF_Load(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Gives back the updated sMessage first and the DataSet as the function result, in the
        ''' same order as the other End methods with ByRef outputs.
        ''' </summary>
        Function EndUF_Load(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xPeriod goes over as free text, so its format is settled between caller and service
        ''' rather than by this contract. With no sMessage, any problem shows up only as a fault or
        ''' in the contents of the returned DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UF_PovratNalogaGrid", ReplyAction:="http://tempuri.org/ICloudGK/UF_PovratNalogaGridResponse")>  _
        Function UF_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UF_PovratNalogaGrid", ReplyAction:="http://tempuri.org/ICloudGK/UF_PovratNalogaGridResponse")>  _
        Function BeginUF_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUF_PovratNalogaGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' String in, String out, keyed by FirmaID. UF_KontoPretPorez_Load below shares the same
        ''' prefix and key and takes no second argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_SnimiResponse")>  _
        Function UF_KontoPretPorez_Snimi(ByVal FirmaID As String, ByVal KontoPretPorez As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_SnimiResponse")>  _
        Function BeginUF_KontoPretPorez_Snimi(ByVal FirmaID As String, ByVal KontoPretPorez As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUF_KontoPretPorez_Snimi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The only input is FirmaID, and the reply is a single String; an empty or Nothing reply
        ''' is passed through to the caller unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_Load", ReplyAction:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_LoadResponse")>  _
        Function UF_KontoPretPorez_Load(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_Load", ReplyAction:="http://tempuri.org/ICloudGK/UF_KontoPretPorez_LoadResponse")>  _
        Function BeginUF_KontoPretPorez_Load(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUF_KontoPretPorez_Load(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Names its company argument Firma rather than FirmaID. WCF builds message element names
        ''' from parameter names, so this name is part of the wire format and must match the
        ''' service's. DatNalog and NoviDatum both go as xs:dateTime, alongside the WithDatDok
        ''' Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_PromjeniDatumNalogaDokumentaPS", ReplyAction:="http://tempuri.org/ICloudGK/GK_PromjeniDatumNalogaDokumentaPSResponse")>  _
        Function GK_PromjeniDatumNalogaDokumentaPS(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviDatum As Date, ByVal WithDatDok As Boolean) As String
        
        ''' <summary>
        ''' Sends the same six values as the blocking form; renaming any of them, here or there,
        ''' changes the request body the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_PromjeniDatumNalogaDokumentaPS", ReplyAction:="http://tempuri.org/ICloudGK/GK_PromjeniDatumNalogaDokumentaPSResponse")>  _
        Function BeginGK_PromjeniDatumNalogaDokumentaPS(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviDatum As Date, ByVal WithDatDok As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_PromjeniDatumNalogaDokumentaPS(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns raw bytes. Under a text encoding WCF base64-encodes the array, which adds about
        ''' a third to the payload, and the reader quota maxArrayLength plus maxReceivedMessageSize
        ''' cap how large an export can be received.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Stalna_ExportXML", ReplyAction:="http://tempuri.org/ICloudGK/Stalna_ExportXMLResponse")>  _
        Function Stalna_ExportXML(ByVal FirmaID As String) As Byte()
        
        ''' <summary>
        ''' The byte array arrives only through EndStalna_ExportXML; until then nothing of the
        ''' export is available to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Stalna_ExportXML", ReplyAction:="http://tempuri.org/ICloudGK/Stalna_ExportXMLResponse")>  _
        Function BeginStalna_ExportXML(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStalna_ExportXML(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' args is typed Object(), so the serializer must be told about the runtime types of its
        ''' elements. The two ServiceKnownType entries allow nested Object() and String() arrays
        ''' inside args. An element whose type is neither a primitive the serializer already knows
        ''' nor one of these makes the call fail while the request is being built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_IOS_IzvjestajSlanjaEmaila", ReplyAction:="http://tempuri.org/ICloudGK/GK_IOS_IzvjestajSlanjaEmailaResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(String()))>  _
        Function GK_IOS_IzvjestajSlanjaEmaila(ByVal FirmaID As String, ByVal UserName As String, ByVal args() As Object) As System.Data.DataSet
        
        ''' <summary>
        ''' The same args array is sent; Begin returns as soon as the request is under way, and the
        ''' DataSet comes from EndGK_IOS_IzvjestajSlanjaEmaila.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_IOS_IzvjestajSlanjaEmaila", ReplyAction:="http://tempuri.org/ICloudGK/GK_IOS_IzvjestajSlanjaEmailaResponse")>  _
        Function BeginGK_IOS_IzvjestajSlanjaEmaila(ByVal FirmaID As String, ByVal UserName As String, ByVal args() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_IOS_IzvjestajSlanjaEmaila(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a byte array and an updated sMessage. iVrsta is a Short, so callers holding an
        ''' Integer need an explicit conversion, which overflows above 32767.
        ''' GK_SS_PocStanje_Byte_ObrJed further down has exactly this signature under a different
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_Byte", ReplyAction:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_ByteResponse")>  _
        Function GK_SS_PocStanje_Byte(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_Byte", ReplyAction:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_ByteResponse")>  _
        Function BeginGK_SS_PocStanje_Byte(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' As with the other Byte() results, the array length is limited by the binding's reader
        ''' quotas on the receiving side.
        ''' </summary>
        Function EndGK_SS_PocStanje_Byte(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Decimal is a value type, so the reply can never be Nothing. A case where the service has
        ''' no figure can show up only as a fault or as whatever number the service chooses to send,
        ''' often zero.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_SaldoKupcaZaFakturu", ReplyAction:="http://tempuri.org/ICloudGK/GK_SaldoKupcaZaFakturuResponse")>  _
        Function GK_SaldoKupcaZaFakturu(ByVal FirmaID As String, ByVal Kupac As String, ByVal Datum As Date) As Decimal
        
        ''' <summary>
        ''' Datum travels as xs:dateTime; the DateTime Kind of the value the caller passes is
        ''' carried with it and can shift the instant the service reads if client and service clocks
        ''' use different zones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_SaldoKupcaZaFakturu", ReplyAction:="http://tempuri.org/ICloudGK/GK_SaldoKupcaZaFakturuResponse")>  _
        Function BeginGK_SaldoKupcaZaFakturu(ByVal FirmaID As String, ByVal Kupac As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_SaldoKupcaZaFakturu(ByVal result As System.IAsyncResult) As Decimal
        
        ''' <summary>
        ''' All inputs are wrapped in one GKKarticeRequest and all outputs in one RobnoResponseByte,
        ''' so adding a field means changing those types rather than this signature.
        ''' KarticeIzvjestajBrziByteExt, KarticeIzvjestajBrziPrometByte and
        ''' KontaPartneriIzvjestajByte use the same two types and differ only in Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByte", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByteResponse")>  _
        Function KarticeIzvjestajBrziByte(ByVal request As GKKarticeRequest) As RobnoResponseByte
        
        ''' <summary>
        ''' The request object is serialized when Begin is called; changing its fields afterwards
        ''' does not affect the message already sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByte", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByteResponse")>  _
        Function BeginKarticeIzvjestajBrziByte(ByVal request As GKKarticeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKarticeIzvjestajBrziByte(ByVal result As System.IAsyncResult) As RobnoResponseByte
        
        ''' <summary>
        ''' Same request and response types as KarticeIzvjestajBrziByte; the Action string alone
        ''' decides which service method handles the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByteExt", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByteExtResponse")>  _
        Function KarticeIzvjestajBrziByteExt(ByVal request As GKKarticeRequest) As RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByteExt", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziByteExtResponse")>  _
        Function BeginKarticeIzvjestajBrziByteExt(ByVal request As GKKarticeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKarticeIzvjestajBrziByteExt(ByVal result As System.IAsyncResult) As RobnoResponseByte
        
        ''' <summary>
        ''' A third operation on the GKKarticeRequest/RobnoResponseByte pair; only the Action
        ''' differs from the two above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziPrometByte", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziPrometByteResponse")>  _
        Function KarticeIzvjestajBrziPrometByte(ByVal request As GKKarticeRequest) As RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziPrometByte", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziPrometByteResponse")>  _
        Function BeginKarticeIzvjestajBrziPrometByte(ByVal request As GKKarticeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKarticeIzvjestajBrziPrometByte(ByVal result As System.IAsyncResult) As RobnoResponseByte
        
        ''' <summary>
        ''' OdDatum and DoDatum bound a range, but nothing in the contract enforces OdDatum not
        ''' later than DoDatum, so such a check belongs to the caller or the service. The DataSet
        ''' and sMessage return together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_GotovinskiTokovi", ReplyAction:="http://tempuri.org/ICloudGK/GK_GotovinskiTokoviResponse")>  _
        Function GK_GotovinskiTokovi(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDatum and DoDatum are sent with the request; sMessage comes back through
        ''' EndGK_GotovinskiTokovi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_GotovinskiTokovi", ReplyAction:="http://tempuri.org/ICloudGK/GK_GotovinskiTokoviResponse")>  _
        Function BeginGK_GotovinskiTokovi(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_GotovinskiTokovi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical signature to GK_GotovinskiTokovi; a caller that swaps one for the other
        ''' compiles cleanly but reaches a different service method, because only the Action
        ''' differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_GotovinskiIndirektna", ReplyAction:="http://tempuri.org/ICloudGK/GK_GotovinskiIndirektnaResponse")>  _
        Function GK_GotovinskiIndirektna(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_GotovinskiIndirektna", ReplyAction:="http://tempuri.org/ICloudGK/GK_GotovinskiIndirektnaResponse")>  _
        Function BeginGK_GotovinskiIndirektna(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_GotovinskiIndirektna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Combines a Date, the Posiljalac string and the usual sMessage ByRef. The DataSet return
        ''' can be Nothing if the service sends none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KUF_KIF_UsporediGK", ReplyAction:="http://tempuri.org/ICloudGK/KUF_KIF_UsporediGKResponse")>  _
        Function KUF_KIF_UsporediGK(ByVal FirmaID As String, ByVal Datum As Date, ByVal Posiljalac As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KUF_KIF_UsporediGK", ReplyAction:="http://tempuri.org/ICloudGK/KUF_KIF_UsporediGKResponse")>  _
        Function BeginKUF_KIF_UsporediGK(ByVal FirmaID As String, ByVal Datum As Date, ByVal Posiljalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKUF_KIF_UsporediGK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID is the only input, yet two strings come back in one reply: the function's String
        ''' result and the ByRef sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenjaResponse")>  _
        Function ProvjereKnjizenja(ByVal FirmaID As String, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Both strings become available only after EndProvjereKnjizenja is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenjaResponse")>  _
        Function BeginProvjereKnjizenja(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the updated sMessage through its ByRef parameter and the other String as the
        ''' function result.
        ''' </summary>
        Function EndProvjereKnjizenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes a date range, two Booleans and the NizObrJed string, with sMessage ByRef.
        ''' Budzet_Report2 below adds bBezZAKK after NizObrJed, so moving a caller from one to the
        ''' other needs an extra argument in that position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Budzet_Report", ReplyAction:="http://tempuri.org/ICloudGK/Budzet_ReportResponse")>  _
        Function Budzet_Report(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Budzet_Report", ReplyAction:="http://tempuri.org/ICloudGK/Budzet_ReportResponse")>  _
        Function BeginBudzet_Report(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBudzet_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as Budzet_Report plus bBezZAKK. Callers match arguments by position, while
        ''' the wire matches them by name, so reordering here would silently misplace values for
        ''' existing callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Budzet_Report2", ReplyAction:="http://tempuri.org/ICloudGK/Budzet_Report2Response")>  _
        Function Budzet_Report2(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal bBezZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameter order as the blocking form, with callback and asyncState appended after
        ''' sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Budzet_Report2", ReplyAction:="http://tempuri.org/ICloudGK/Budzet_Report2Response")>  _
        Function BeginBudzet_Report2(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal bBezZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBudzet_Report2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Range, the uzmiZAKK Boolean and sMessage; answers with a DataSet. Galrania_2 and
        ''' Galrania_3 below reuse the date range and the uzmiZAKK flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Galrania_1", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_1Response")>  _
        Function Galrania_1(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal uzmiZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Galrania_1", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_1Response")>  _
        Function BeginGalrania_1(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal uzmiZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGalrania_1(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Unlike its neighbours, returns a byte array rather than a DataSet, alongside sMessage;
        ''' the size of that array is limited by the binding's reader quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Galrania_2", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_2Response")>  _
        Function Galrania_2(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal TB As String, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Galrania_2", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_2Response")>  _
        Function BeginGalrania_2(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal TB As String, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGalrania_2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Like Galrania_2 but without its TB argument, and it returns a DataSet instead of bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Galrania_3", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_3Response")>  _
        Function Galrania_3(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Galrania_3", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_3Response")>  _
        Function BeginGalrania_3(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGalrania_3(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Declared as a Sub, but it is not IsOneWay, so it is still request-reply. The caller
        ''' blocks until an empty reply arrives, and a service error surfaces as a FaultException,
        ''' unlike the IsOneWay Subs further down, which return as soon as the message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Galrania_Update_Virman", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_Update_VirmanResponse")>  _
        Sub Galrania_Update_Virman(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Tekst As String)
        
        ''' <summary>
        ''' Still returns an IAsyncResult, which EndGalrania_Update_Virman needs even though there
        ''' is no value to fetch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Galrania_Update_Virman", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_Update_VirmanResponse")>  _
        Function BeginGalrania_Update_Virman(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Tekst As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Has nothing to return, but calling it is the only way to learn that the service finished
        ''' and to see any fault it raised.
        ''' </summary>
        Sub EndGalrania_Update_Virman(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' UserGodina is an Integer here, while several related operations take the year as Short.
        ''' Callers that pass the same value to both need an explicit narrowing conversion for the
        ''' Short ones when Option Strict is on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SS_StorniranjeNaloga", ReplyAction:="http://tempuri.org/ICloudGK/SS_StorniranjeNalogaResponse")>  _
        Function SS_StorniranjeNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal UserGodina As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SS_StorniranjeNaloga", ReplyAction:="http://tempuri.org/ICloudGK/SS_StorniranjeNalogaResponse")>  _
        Function BeginSS_StorniranjeNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal UserGodina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSS_StorniranjeNaloga(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Two strings in and one back; because this is request-reply, even this call waits for the
        ''' service's answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/LogEvent", ReplyAction:="http://tempuri.org/ICloudGK/LogEventResponse")>  _
        Function LogEvent(ByVal FirmaID As String, ByVal Tekst As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/LogEvent", ReplyAction:="http://tempuri.org/ICloudGK/LogEventResponse")>  _
        Function BeginLogEvent(ByVal FirmaID As String, ByVal Tekst As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLogEvent(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DecIznos is a Decimal, so the amount crosses the wire without binary floating-point
        ''' rounding. KupDob is a Short, and the ID is an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Zatvaranje_SplitUplata", ReplyAction:="http://tempuri.org/ICloudGK/Zatvaranje_SplitUplataResponse")>  _
        Function Zatvaranje_SplitUplata(ByVal FirmaID As String, ByVal ID As Integer, ByVal DecIznos As Decimal, ByVal KupDob As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Zatvaranje_SplitUplata", ReplyAction:="http://tempuri.org/ICloudGK/Zatvaranje_SplitUplataResponse")>  _
        Function BeginZatvaranje_SplitUplata(ByVal FirmaID As String, ByVal ID As Integer, ByVal DecIznos As Decimal, ByVal KupDob As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZatvaranje_SplitUplata(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' NizVN goes as a single string, so any list it holds must be joined in the format the
        ''' service parses. A date range and sMessage complete the inputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKPrometNaloga", ReplyAction:="http://tempuri.org/ICloudGK/GKPrometNalogaResponse")>  _
        Function GKPrometNaloga(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizVN As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKPrometNaloga", ReplyAction:="http://tempuri.org/ICloudGK/GKPrometNalogaResponse")>  _
        Function BeginGKPrometNaloga(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizVN As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKPrometNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Year as Integer plus sMessage; ProvjereKnjizenja_RM_GK2 later has exactly the same
        ''' signature, and _RM_GK3 adds Mjesec.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GKResponse")>  _
        Function ProvjereKnjizenja_RM_GK(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GKResponse")>  _
        Function BeginProvjereKnjizenja_RM_GK(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProvjereKnjizenja_RM_GK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' DatNalog is a String here, not a Date, so its text format is fixed between caller and
        ''' service, and culture-dependent formatting on the client can change what the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_KompenzacijskiNalog", ReplyAction:="http://tempuri.org/ICloudGK/GK_KompenzacijskiNalogResponse")>  _
        Function GK_KompenzacijskiNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As String, ByVal TipPartnera As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_KompenzacijskiNalog", ReplyAction:="http://tempuri.org/ICloudGK/GK_KompenzacijskiNalogResponse")>  _
        Function BeginGK_KompenzacijskiNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As String, ByVal TipPartnera As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_KompenzacijskiNalog(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Uploads a whole DataSet. WCF serializes its schema and rows into the request, so large
        ''' imports are limited by the binding's maxReceivedMessageSize on the service side and by
        ''' the send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKNalozi_ImportExcel", ReplyAction:="http://tempuri.org/ICloudGK/GKNalozi_ImportExcelResponse")>  _
        Function GKNalozi_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKNalozi_ImportExcel", ReplyAction:="http://tempuri.org/ICloudGK/GKNalozi_ImportExcelResponse")>  _
        Function BeginGKNalozi_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKNalozi_ImportExcel(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a Decimal plus sMessage; since Decimal cannot be Nothing, sMessage is the
        ''' channel that can carry any explanation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Partner_ProsjecniDaniKasnjenja", ReplyAction:="http://tempuri.org/ICloudGK/Partner_ProsjecniDaniKasnjenjaResponse")>  _
        Function Partner_ProsjecniDaniKasnjenja(ByVal FirmaID As String, ByVal PartnerID As String, ByRef sMessage As String) As Decimal
        
        ''' <summary>
        ''' The PartnerID string and the starting sMessage are sent; both results arrive through
        ''' EndPartner_ProsjecniDaniKasnjenja.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Partner_ProsjecniDaniKasnjenja", ReplyAction:="http://tempuri.org/ICloudGK/Partner_ProsjecniDaniKasnjenjaResponse")>  _
        Function BeginPartner_ProsjecniDaniKasnjenja(ByVal FirmaID As String, ByVal PartnerID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPartner_ProsjecniDaniKasnjenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Decimal
        
        ''' <summary>
        ''' Same FirmaID-plus-DataSet shape as GKNalozi_ImportExcel, with a String reply, and the
        ''' same message-size limits apply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Import_Opera", ReplyAction:="http://tempuri.org/ICloudGK/Import_OperaResponse")>  _
        Function Import_Opera(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Import_Opera", ReplyAction:="http://tempuri.org/ICloudGK/Import_OperaResponse")>  _
        Function BeginImport_Opera(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImport_Opera(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Twin of GK_SS_PocStanje_Byte, with the same parameters, order and types; the Action is
        ''' the only difference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_Byte_ObrJed", ReplyAction:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_Byte_ObrJedResponse")>  _
        Function GK_SS_PocStanje_Byte_ObrJed(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_Byte_ObrJed", ReplyAction:="http://tempuri.org/ICloudGK/GK_SS_PocStanje_Byte_ObrJedResponse")>  _
        Function BeginGK_SS_PocStanje_Byte_ObrJed(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_SS_PocStanje_Byte_ObrJed(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Another request-reply Sub: the caller waits for the empty reply, so failures reach it as
        ''' faults. VrstaUnosa is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/OmoguciWebLinkNalog", ReplyAction:="http://tempuri.org/ICloudGK/OmoguciWebLinkNalogResponse")>  _
        Sub OmoguciWebLinkNalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal VrstaUnosa As Short)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/OmoguciWebLinkNalog", ReplyAction:="http://tempuri.org/ICloudGK/OmoguciWebLinkNalogResponse")>  _
        Function BeginOmoguciWebLinkNalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal VrstaUnosa As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndOmoguciWebLinkNalog(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' FirmaID alone selects the DataSet; Obrt_Update below takes an ID and an Opis string
        ''' against the same company key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Obrt_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_PopulateGridResponse")>  _
        Function Obrt_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Obrt_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_PopulateGridResponse")>  _
        Function BeginObrt_PopulateGrid(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrt_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The Integer ID and the Opis text go in, and a String comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Obrt_Update", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_UpdateResponse")>  _
        Function Obrt_Update(ByVal FirmaID As String, ByVal ID As Integer, ByVal Opis As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Obrt_Update", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_UpdateResponse")>  _
        Function BeginObrt_Update(ByVal FirmaID As String, ByVal ID As Integer, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrt_Update(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Combines Slovo, Konto and an Integer Godina with sMessage ByRef; the String result and
        ''' sMessage come back in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Blagajna_NextUI", ReplyAction:="http://tempuri.org/ICloudGK/Blagajna_NextUIResponse")>  _
        Function Blagajna_NextUI(ByVal FirmaID As String, ByVal Slovo As String, ByVal Konto As String, ByVal Godina As Integer, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Supplies the same four inputs and the starting sMessage; EndBlagajna_NextUI returns both
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Blagajna_NextUI", ReplyAction:="http://tempuri.org/ICloudGK/Blagajna_NextUIResponse")>  _
        Function BeginBlagajna_NextUI(ByVal FirmaID As String, ByVal Slovo As String, ByVal Konto As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBlagajna_NextUI(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Carries a single Title_NizObrJed string where Budzet_Report and Budzet_Report2 take
        ''' NizObrJed; the parameter name is part of the message format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Budzet_Report2A", ReplyAction:="http://tempuri.org/ICloudGK/Budzet_Report2AResponse")>  _
        Function Budzet_Report2A(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Title_NizObrJed As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Budzet_Report2A", ReplyAction:="http://tempuri.org/ICloudGK/Budzet_Report2AResponse")>  _
        Function BeginBudzet_Report2A(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Title_NizObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBudzet_Report2A(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Three identifying values plus a Date, and a String back. ZbirniNalogOpcije further down
        ''' adds NizKonta and isZadrziObrJed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ZbirniNalog", ReplyAction:="http://tempuri.org/ICloudGK/ZbirniNalogResponse")>  _
        Function ZbirniNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ZbirniNalog", ReplyAction:="http://tempuri.org/ICloudGK/ZbirniNalogResponse")>  _
        Function BeginZbirniNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZbirniNalog(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' This has the same single-argument signature as LansaTo_Pravila_PopulateGRID; only the
        ''' Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateDTP", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateDTPResponse")>  _
        Function LansaTo_Pravila_PopulateDTP(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same single-input shape as its synchronous form; the result DataSet comes from
        ''' EndLansaTo_Pravila_PopulateDTP.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateDTP", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateDTPResponse")>  _
        Function BeginLansaTo_Pravila_PopulateDTP(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLansaTo_Pravila_PopulateDTP(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID-only DataSet query; the request body is built in the same way as
        ''' LansaTo_Pravila_PopulateDTP's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateGRIDResponse")>  _
        Function LansaTo_Pravila_PopulateGRID(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_Pravila_PopulateGRIDResponse")>  _
        Function BeginLansaTo_Pravila_PopulateGRID(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLansaTo_Pravila_PopulateGRID(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes an ID, an Integer, three strings and five separate Konto strings, and returns an
        ''' Integer. Changing how many Konto values exist would change the message, because each
        ''' travels as its own named element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/LansaTo_Pravila_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_Pravila_SnimiResponse")>  _
        Function LansaTo_Pravila_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal VD As Integer, ByVal VN As String, ByVal Partner As String, ByVal Konto1 As String, ByVal Konto2 As String, ByVal Konto3 As String, ByVal Konto4 As String, ByVal Konto5 As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/LansaTo_Pravila_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_Pravila_SnimiResponse")>  _
        Function BeginLansaTo_Pravila_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal VD As Integer, ByVal VN As String, ByVal Partner As String, ByVal Konto1 As String, ByVal Konto2 As String, ByVal Konto3 As String, ByVal Konto4 As String, ByVal Konto5 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLansaTo_Pravila_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' DataSet upload keyed by FirmaID, with a String reply, sized against the same binding
        ''' limits as the other DataSet uploads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/LansaTo_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_SnimiResponse")>  _
        Function LansaTo_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/LansaTo_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/LansaTo_SnimiResponse")>  _
        Function BeginLansaTo_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLansaTo_Snimi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Another FirmaID-plus-DataSet call; its contents are interpreted entirely by the service,
        ''' as the contract imposes no schema on the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_SnimiPoShemiBatch", ReplyAction:="http://tempuri.org/ICloudGK/GK_SnimiPoShemiBatchResponse")>  _
        Function GK_SnimiPoShemiBatch(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_SnimiPoShemiBatch", ReplyAction:="http://tempuri.org/ICloudGK/GK_SnimiPoShemiBatchResponse")>  _
        Function BeginGK_SnimiPoShemiBatch(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_SnimiPoShemiBatch(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Identifying strings plus a Date and the OBRJED string; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ProjeniObrJedUTekucu", ReplyAction:="http://tempuri.org/ICloudGK/ProjeniObrJedUTekucuResponse")>  _
        Function ProjeniObrJedUTekucu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal OBRJED As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ProjeniObrJedUTekucu", ReplyAction:="http://tempuri.org/ICloudGK/ProjeniObrJedUTekucuResponse")>  _
        Function BeginProjeniObrJedUTekucu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal OBRJED As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProjeniObrJedUTekucu(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Eight inputs, two of them the NizObrJed and NizObrJedOpisno strings, plus sMessage
        ''' ByRef. It has the widest signature among the report calls taking a date range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BudgetIzvrsenjeReport", ReplyAction:="http://tempuri.org/ICloudGK/BudgetIzvrsenjeReportResponse")>  _
        Function BudgetIzvrsenjeReport(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPoObrJed As Boolean, ByVal NizObrJed As String, ByVal NizObrJedOpisno As String, ByVal isBezZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends all of them; EndBudgetIzvrsenjeReport hands back sMessage first and then the
        ''' DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BudgetIzvrsenjeReport", ReplyAction:="http://tempuri.org/ICloudGK/BudgetIzvrsenjeReportResponse")>  _
        Function BeginBudgetIzvrsenjeReport(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPoObrJed As Boolean, ByVal NizObrJed As String, ByVal NizObrJedOpisno As String, ByVal isBezZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBudgetIzvrsenjeReport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Koef is a Decimal, so a factor such as 1.17 arrives exactly as written rather than as a
        ''' binary approximation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PreracunajPoKoeficijentu", ReplyAction:="http://tempuri.org/ICloudGK/PreracunajPoKoeficijentuResponse")>  _
        Function PreracunajPoKoeficijentu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Koef As Decimal) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PreracunajPoKoeficijentu", ReplyAction:="http://tempuri.org/ICloudGK/PreracunajPoKoeficijentuResponse")>  _
        Function BeginPreracunajPoKoeficijentu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Koef As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPreracunajPoKoeficijentu(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DatNalog is a String here, while most operations take it as Date, so the caller decides
        ''' the date text format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SS_Posto_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/SS_Posto_PopulateGRIDResponse")>  _
        Function SS_Posto_PopulateGRID(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SS_Posto_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/SS_Posto_PopulateGRIDResponse")>  _
        Function BeginSS_Posto_PopulateGRID(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSS_Posto_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The Date-typed DatNalog and sMessage ByRef; one reply brings back both the String result
        ''' and sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Galrania_Payroll", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_PayrollResponse")>  _
        Function Galrania_Payroll(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Galrania_Payroll", ReplyAction:="http://tempuri.org/ICloudGK/Galrania_PayrollResponse")>  _
        Function BeginGalrania_Payroll(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGalrania_Payroll(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' IsKupac is a Short rather than a Boolean, so it can carry more than two values; NaDan is
        ''' a Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kamate_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/Kamate_PopulateGRIDResponse")>  _
        Function Kamate_PopulateGRID(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal IsKupac As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kamate_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/Kamate_PopulateGRIDResponse")>  _
        Function BeginKamate_PopulateGRID(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal IsKupac As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKamate_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as GKNalozi_ImportExcel under a different Action; a caller must pick the
        ''' Action that matches how its DataSet was built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKNalozi_ImportXLSX", ReplyAction:="http://tempuri.org/ICloudGK/GKNalozi_ImportXLSXResponse")>  _
        Function GKNalozi_ImportXLSX(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKNalozi_ImportXLSX", ReplyAction:="http://tempuri.org/ICloudGK/GKNalozi_ImportXLSXResponse")>  _
        Function BeginGKNalozi_ImportXLSX(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKNalozi_ImportXLSX(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' godinaDokumenta is a Short; the reply is a String rather than a Boolean, so the caller
        ''' must interpret its text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/DaLiJeVecKnjizenDokument", ReplyAction:="http://tempuri.org/ICloudGK/DaLiJeVecKnjizenDokumentResponse")>  _
        Function DaLiJeVecKnjizenDokument(ByVal FirmaID As String, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/DaLiJeVecKnjizenDokument", ReplyAction:="http://tempuri.org/ICloudGK/DaLiJeVecKnjizenDokumentResponse")>  _
        Function BeginDaLiJeVecKnjizenDokument(ByVal FirmaID As String, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDaLiJeVecKnjizenDokument(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Mixes an Integer ID, a Decimal amount, two strings, the isStorno flag and a DataSet in a
        ''' single request; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKRasporedTroskova", ReplyAction:="http://tempuri.org/ICloudGK/GKRasporedTroskovaResponse")>  _
        Function GKRasporedTroskova(ByVal FirmaID As String, ByVal ID As Integer, ByVal Iznos As Decimal, ByVal DP As String, ByVal OBRJED As String, ByVal isStorno As Boolean, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKRasporedTroskova", ReplyAction:="http://tempuri.org/ICloudGK/GKRasporedTroskovaResponse")>  _
        Function BeginGKRasporedTroskova(ByVal FirmaID As String, ByVal ID As Integer, ByVal Iznos As Decimal, ByVal DP As String, ByVal OBRJED As String, ByVal isStorno As Boolean, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKRasporedTroskova(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Identifying strings plus DATNALOG as Date; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKRasporedTroskova_Nalog", ReplyAction:="http://tempuri.org/ICloudGK/GKRasporedTroskova_NalogResponse")>  _
        Function GKRasporedTroskova_Nalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKRasporedTroskova_Nalog", ReplyAction:="http://tempuri.org/ICloudGK/GKRasporedTroskova_NalogResponse")>  _
        Function BeginGKRasporedTroskova_Nalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKRasporedTroskova_Nalog(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' TipPartnera is a Short and isPuniPromet a Boolean; the DataSet and sMessage arrive in
        ''' the same reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BilansKupacaReport", ReplyAction:="http://tempuri.org/ICloudGK/BilansKupacaReportResponse")>  _
        Function BilansKupacaReport(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPuniPromet As Boolean, ByVal TipPartnera As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BilansKupacaReport", ReplyAction:="http://tempuri.org/ICloudGK/BilansKupacaReportResponse")>  _
        Function BeginBilansKupacaReport(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPuniPromet As Boolean, ByVal TipPartnera As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBilansKupacaReport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' AVR_PVR is a Short selector, passed on as is; the contract does not restrict which
        ''' values are allowed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/AVR_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/AVR_PopulateGRIDResponse")>  _
        Function AVR_PopulateGRID(ByVal FirmaID As String, ByVal AVR_PVR As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/AVR_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudGK/AVR_PopulateGRIDResponse")>  _
        Function BeginAVR_PopulateGRID(ByVal FirmaID As String, ByVal AVR_PVR As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAVR_PopulateGRID(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends a DataSet together with four identifying values and the AVRPVR Short; returns a
        ''' String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/AVR_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/AVR_KnjiziResponse")>  _
        Function AVR_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal DS As System.Data.DataSet, ByVal AVRPVR As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/AVR_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/AVR_KnjiziResponse")>  _
        Function BeginAVR_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal DS As System.Data.DataSet, ByVal AVRPVR As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAVR_Knjizi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Just FirmaID and an Integer ID, with a String back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/AVR_Razduzi", ReplyAction:="http://tempuri.org/ICloudGK/AVR_RazduziResponse")>  _
        Function AVR_Razduzi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/AVR_Razduzi", ReplyAction:="http://tempuri.org/ICloudGK/AVR_RazduziResponse")>  _
        Function BeginAVR_Razduzi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAVR_Razduzi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DatNalog is a Date here; the result is a DataSet with no sMessage alongside it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGridKontaPoNalogu", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridKontaPoNaloguResponse")>  _
        Function PopulateGridKontaPoNalogu(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGridKontaPoNalogu", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridKontaPoNaloguResponse")>  _
        Function BeginPopulateGridKontaPoNalogu(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridKontaPoNalogu(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Extends ZbirniNalog's inputs with NizKonta and isZadrziObrJed and keeps the String
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ZbirniNalogOpcije", ReplyAction:="http://tempuri.org/ICloudGK/ZbirniNalogOpcijeResponse")>  _
        Function ZbirniNalogOpcije(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal NizKonta As String, ByVal isZadrziObrJed As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ZbirniNalogOpcije", ReplyAction:="http://tempuri.org/ICloudGK/ZbirniNalogOpcijeResponse")>  _
        Function BeginZbirniNalogOpcije(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal NizKonta As String, ByVal isZadrziObrJed As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZbirniNalogOpcije(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Keyed by gFirmaGUID rather than FirmaID. Two ByRef values, isZIP and sMessage, come back
        ''' next to the byte array. The contract itself says nothing about how the bytes are
        ''' encoded, so the caller must read isZIP from the same reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KompenzacijeWizard_GRID", ReplyAction:="http://tempuri.org/ICloudGK/KompenzacijeWizard_GRIDResponse")>  _
        Function KompenzacijeWizard_GRID(ByVal gFirmaGUID As String, ByRef isZIP As Boolean, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' isZIP is sent as an input too, because every ByRef parameter travels in both directions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KompenzacijeWizard_GRID", ReplyAction:="http://tempuri.org/ICloudGK/KompenzacijeWizard_GRIDResponse")>  _
        Function BeginKompenzacijeWizard_GRID(ByVal gFirmaGUID As String, ByRef isZIP As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns isZIP and sMessage through ByRef parameters in declaration order, then the byte
        ''' array, with the IAsyncResult last.
        ''' </summary>
        Function EndKompenzacijeWizard_GRID(ByRef isZIP As Boolean, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' FirmaID plus a DataSet, with a String reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KompenzacijeWizard_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/KompenzacijeWizard_SnimiResponse")>  _
        Function KompenzacijeWizard_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KompenzacijeWizard_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/KompenzacijeWizard_SnimiResponse")>  _
        Function BeginKompenzacijeWizard_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompenzacijeWizard_Snimi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' xres1 is passed through as text; PopulateCBOGodina and PopulateCBOGodinaSS further down
        ''' have the same two-string signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSSInventura", ReplyAction:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSSInventuraResponse")>  _
        Function PopulateCBOGodinaSSInventura(ByVal firmaID As String, ByVal xres1 As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSSInventura", ReplyAction:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSSInventuraResponse")>  _
        Function BeginPopulateCBOGodinaSSInventura(ByVal firmaID As String, ByVal xres1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateCBOGodinaSSInventura(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Godina is a String here, unlike the Integer or Short years elsewhere, so the year's
        ''' textual form is up to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGRIDZagSSInventura", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGRIDZagSSInventuraResponse")>  _
        Function PopulateGRIDZagSSInventura(ByVal firmaID As String, ByVal Godina As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGRIDZagSSInventura", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGRIDZagSSInventuraResponse")>  _
        Function BeginPopulateGRIDZagSSInventura(ByVal firmaID As String, ByVal Godina As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGRIDZagSSInventura(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' An Integer ZagID selects the DataSet; the same key type appears in UF_Load and
        ''' SSInventuraIzPomDok.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGRIDStaSSInventura", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGRIDStaSSInventuraResponse")>  _
        Function PopulateGRIDStaSSInventura(ByVal firmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGRIDStaSSInventura", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGRIDStaSSInventuraResponse")>  _
        Function BeginPopulateGRIDStaSSInventura(ByVal firmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGRIDStaSSInventura(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The ByRef text parameter is named sMesage here, not sMessage. Because parameter names
        ''' become message element names, this spelling must stay as it is to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/DospPotDok", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDokResponse")>  _
        Function DospPotDok(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/DospPotDok", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDokResponse")>  _
        Function BeginDospPotDok(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDospPotDok(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same shape as DospPotDok, with an ObrJed string in place of Partner; the sMesage
        ''' spelling is again part of the wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartner", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartnerResponse")>  _
        Function DospPotDok_MultiPartner(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartner", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartnerResponse")>  _
        Function BeginDospPotDok_MultiPartner(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDospPotDok_MultiPartner(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID alone; the DataSet reply can be Nothing, like the other DataSet results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGRIDSSInventuraIzPomDok", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGRIDSSInventuraIzPomDokResponse")>  _
        Function PopulateGRIDSSInventuraIzPomDok(ByVal firmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGRIDSSInventuraIzPomDok", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGRIDSSInventuraIzPomDokResponse")>  _
        Function BeginPopulateGRIDSSInventuraIzPomDok(ByVal firmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGRIDSSInventuraIzPomDok(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Two Integer keys, ZagID_POM and ZagID_INV; swapping them at a call site compiles
        ''' cleanly, because both have the same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SSInventuraIzPomDok", ReplyAction:="http://tempuri.org/ICloudGK/SSInventuraIzPomDokResponse")>  _
        Function SSInventuraIzPomDok(ByVal FirmaID As String, ByVal ZagID_POM As Integer, ByVal ZagID_INV As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SSInventuraIzPomDok", ReplyAction:="http://tempuri.org/ICloudGK/SSInventuraIzPomDokResponse")>  _
        Function BeginSSInventuraIzPomDok(ByVal FirmaID As String, ByVal ZagID_POM As Integer, ByVal ZagID_INV As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSSInventuraIzPomDok(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Parameters identical to DospPotDok under a different Action; callers choose behaviour
        ''' only by which method they call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/DospPotDok_NeHronoloski", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDok_NeHronoloskiResponse")>  _
        Function DospPotDok_NeHronoloski(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/DospPotDok_NeHronoloski", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDok_NeHronoloskiResponse")>  _
        Function BeginDospPotDok_NeHronoloski(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDospPotDok_NeHronoloski(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Parameters identical to DospPotDok_MultiPartner, with a separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartner_NeHronoloski", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartner_NeHronoloskiResponse")>  _
        Function DospPotDok_MultiPartner_NeHronoloski(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartner_NeHronoloski", ReplyAction:="http://tempuri.org/ICloudGK/DospPotDok_MultiPartner_NeHronoloskiResponse")>  _
        Function BeginDospPotDok_MultiPartner_NeHronoloski(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDospPotDok_MultiPartner_NeHronoloski(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Duguje and Potrazuje are both Decimal; passing them in the wrong order still compiles,
        ''' because nothing distinguishes them but position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKM_ZamjeniStrane", ReplyAction:="http://tempuri.org/ICloudGK/GKM_ZamjeniStraneResponse")>  _
        Function GKM_ZamjeniStrane(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Duguje As Decimal, ByVal Potrazuje As Decimal) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKM_ZamjeniStrane", ReplyAction:="http://tempuri.org/ICloudGK/GKM_ZamjeniStraneResponse")>  _
        Function BeginGKM_ZamjeniStrane(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Duguje As Decimal, ByVal Potrazuje As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKM_ZamjeniStrane(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' An Integer ID and free text Napomena; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompenzacija_Napomena", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacija_NapomenaResponse")>  _
        Function Kompenzacija_Napomena(ByVal FirmaID As String, ByVal ID As Integer, ByVal Napomena As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompenzacija_Napomena", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacija_NapomenaResponse")>  _
        Function BeginKompenzacija_Napomena(ByVal FirmaID As String, ByVal ID As Integer, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompenzacija_Napomena(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as ProvjereKnjizenja_RM_GK; the Action decides which service code runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK2", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK2Response")>  _
        Function ProvjereKnjizenja_RM_GK2(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK2", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK2Response")>  _
        Function BeginProvjereKnjizenja_RM_GK2(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProvjereKnjizenja_RM_GK2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This operation's name is independent of the Visual Basic Trim function; calls made
        ''' through the interface are resolved on this contract, so the two do not clash.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/TRIM", ReplyAction:="http://tempuri.org/ICloudGK/TRIMResponse")>  _
        Function TRIM(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/TRIM", ReplyAction:="http://tempuri.org/ICloudGK/TRIMResponse")>  _
        Function BeginTRIM(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndTRIM(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' FirmaID only, with a String back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/JIB_PIB", ReplyAction:="http://tempuri.org/ICloudGK/JIB_PIBResponse")>  _
        Function JIB_PIB(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/JIB_PIB", ReplyAction:="http://tempuri.org/ICloudGK/JIB_PIBResponse")>  _
        Function BeginJIB_PIB(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndJIB_PIB(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' FirmaID and ZagID only, returning a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UlazneFakture_Copy_Paste", ReplyAction:="http://tempuri.org/ICloudGK/UlazneFakture_Copy_PasteResponse")>  _
        Function UlazneFakture_Copy_Paste(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UlazneFakture_Copy_Paste", ReplyAction:="http://tempuri.org/ICloudGK/UlazneFakture_Copy_PasteResponse")>  _
        Function BeginUlazneFakture_Copy_Paste(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUlazneFakture_Copy_Paste(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Unlike most operations here, sMessage is ByVal, so it is only sent and never comes back;
        ''' EndUlazneFakture_GetStavkePartnera accordingly has no sMessage parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UlazneFakture_GetStavkePartnera", ReplyAction:="http://tempuri.org/ICloudGK/UlazneFakture_GetStavkePartneraResponse")>  _
        Function UlazneFakture_GetStavkePartnera(ByVal FirmaID As String, ByVal Partner As String, ByVal sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UlazneFakture_GetStavkePartnera", ReplyAction:="http://tempuri.org/ICloudGK/UlazneFakture_GetStavkePartneraResponse")>  _
        Function BeginUlazneFakture_GetStavkePartnera(ByVal FirmaID As String, ByVal Partner As String, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Only the DataSet is returned; there is no message output to collect.
        ''' </summary>
        Function EndUlazneFakture_GetStavkePartnera(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' KupDob is a Short selector passed through unchanged; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_PopulateDG", ReplyAction:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_PopulateDGResponse")>  _
        Function Sitna_Saldokonta_PopulateDG(ByVal FirmaID As String, ByVal KupDob As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_PopulateDG", ReplyAction:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_PopulateDGResponse")>  _
        Function BeginSitna_Saldokonta_PopulateDG(ByVal FirmaID As String, ByVal KupDob As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSitna_Saldokonta_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Nine inputs, including a DataSet and the KupDob Short, with the default ObrJed given
        ''' last; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_Kreiraj", ReplyAction:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_KreirajResponse")>  _
        Function Sitna_Saldokonta_Kreiraj(ByVal FirmaID As String, ByVal KontoPrihod As String, ByVal KontoRashod As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KupDob As Short, ByVal DS As System.Data.DataSet, ByVal DefaultObrJed As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_Kreiraj", ReplyAction:="http://tempuri.org/ICloudGK/Sitna_Saldokonta_KreirajResponse")>  _
        Function BeginSitna_Saldokonta_Kreiraj(ByVal FirmaID As String, ByVal KontoPrihod As String, ByVal KontoRashod As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KupDob As Short, ByVal DS As System.Data.DataSet, ByVal DefaultObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSitna_Saldokonta_Kreiraj(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Adds Mjesec to the ProvjereKnjizenja_RM_GK inputs, both as Integer; neither range is
        ''' checked by the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK3", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK3Response")>  _
        Function ProvjereKnjizenja_RM_GK3(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK3", ReplyAction:="http://tempuri.org/ICloudGK/ProvjereKnjizenja_RM_GK3Response")>  _
        Function BeginProvjereKnjizenja_RM_GK3(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProvjereKnjizenja_RM_GK3(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Two ByRef strings, xStr and sMessage, both travel back with the byte array. ResetRBR and
        ''' the Integer selectors go in only, as does the RBR string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Elektronski_KUFKIF", ReplyAction:="http://tempuri.org/ICloudGK/Elektronski_KUFKIFResponse")>  _
        Function Elektronski_KUFKIF(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Datum As Date, ByVal RBR As String, ByVal Vrsta As Integer, ByVal DrzavaMojaFirma As Integer, ByVal ResetRBR As Boolean, ByRef xStr As String, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' xStr and sMessage are sent as their starting values; their returned values are delivered
        ''' only by EndElektronski_KUFKIF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Elektronski_KUFKIF", ReplyAction:="http://tempuri.org/ICloudGK/Elektronski_KUFKIFResponse")>  _
        Function BeginElektronski_KUFKIF(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Datum As Date, ByVal RBR As String, ByVal Vrsta As Integer, ByVal DrzavaMojaFirma As Integer, ByVal ResetRBR As Boolean, ByRef xStr As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Receives xStr, then sMessage, then the byte array as the result, in the same order as
        ''' they are declared on the blocking form.
        ''' </summary>
        Function EndElektronski_KUFKIF(ByRef xStr As String, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' FirmaID-only query returning a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGridPlociceSQL", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridPlociceSQLResponse")>  _
        Function PopulateGridPlociceSQL(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGridPlociceSQL", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridPlociceSQLResponse")>  _
        Function BeginPopulateGridPlociceSQL(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridPlociceSQL(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The isKupci Boolean and a Partner string; the reply is a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_Rucno_Auto", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_AutoResponse")>  _
        Function GK_Rucno_Auto(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Auto", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_AutoResponse")>  _
        Function BeginGK_Rucno_Auto(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_Rucno_Auto(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' NizID carries IDs as one string, so the list format is fixed between caller and service;
        ''' poc is a second string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTD", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTDResponse")>  _
        Function GKKUFKIFPromjenaTD(ByVal FirmaID As String, ByVal NizID As String, ByVal poc As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTD", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTDResponse")>  _
        Function BeginGKKUFKIFPromjenaTD(ByVal FirmaID As String, ByVal NizID As String, ByVal poc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKKUFKIFPromjenaTD(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Like GKKUFKIFPromjenaTD but with an Integer broj in place of poc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaDPDV", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaDPDVResponse")>  _
        Function GKKUFKIFPromjenaDPDV(ByVal FirmaID As String, ByVal NizID As String, ByVal broj As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaDPDV", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaDPDVResponse")>  _
        Function BeginGKKUFKIFPromjenaDPDV(ByVal FirmaID As String, ByVal NizID As String, ByVal broj As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKKUFKIFPromjenaDPDV(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Needs only FirmaID; the String reply is the only output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKKUFKIFRefreshTD", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFRefreshTDResponse")>  _
        Function GKKUFKIFRefreshTD(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKKUFKIFRefreshTD", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFRefreshTDResponse")>  _
        Function BeginGKKUFKIFRefreshTD(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKKUFKIFRefreshTD(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns Object, so the reply may hold an Object() or String() array, as allowed by the
        ''' two ServiceKnownType entries. With Option Strict on, callers must cast the result
        ''' explicitly before using it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SaldiranjePDV", ReplyAction:="http://tempuri.org/ICloudGK/SaldiranjePDVResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(String()))>  _
        Function SaldiranjePDV(ByVal Firma As String, ByVal dtdatumNaloga As Date, ByVal dtDatumOd As Date) As Object
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SaldiranjePDV", ReplyAction:="http://tempuri.org/ICloudGK/SaldiranjePDVResponse")>  _
        Function BeginSaldiranjePDV(ByVal Firma As String, ByVal dtdatumNaloga As Date, ByVal dtDatumOd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The Object result needs the same explicit cast here as from the blocking form.
        ''' </summary>
        Function EndSaldiranjePDV(ByVal result As System.IAsyncResult) As Object
        
        ''' <summary>
        ''' A NizID string only, alongside FirmaID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTaraba", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTarabaResponse")>  _
        Function GKKUFKIFPromjenaTaraba(ByVal FirmaID As String, ByVal NizID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTaraba", ReplyAction:="http://tempuri.org/ICloudGK/GKKUFKIFPromjenaTarabaResponse")>  _
        Function BeginGKKUFKIFPromjenaTaraba(ByVal FirmaID As String, ByVal NizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKKUFKIFPromjenaTaraba(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns Boolean with no message text, so the reason for a False cannot be told from this
        ''' call alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKPromjenaBrojaNaloga", ReplyAction:="http://tempuri.org/ICloudGK/GKPromjenaBrojaNalogaResponse")>  _
        Function GKPromjenaBrojaNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviBroj As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKPromjenaBrojaNaloga", ReplyAction:="http://tempuri.org/ICloudGK/GKPromjenaBrojaNalogaResponse")>  _
        Function BeginGKPromjenaBrojaNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviBroj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKPromjenaBrojaNaloga(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Three Integer selectors and a Date, with sMessage ByRef; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKPrometSvega", ReplyAction:="http://tempuri.org/ICloudGK/GKPrometSvegaResponse")>  _
        Function GKPrometSvega(ByVal FirmaID As String, ByVal iVrsta As Integer, ByVal iPeriod As Integer, ByVal iSort As Integer, ByVal StanjeNaDan As Date, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKPrometSvega", ReplyAction:="http://tempuri.org/ICloudGK/GKPrometSvegaResponse")>  _
        Function BeginGKPrometSvega(ByVal FirmaID As String, ByVal iVrsta As Integer, ByVal iPeriod As Integer, ByVal iSort As Integer, ByVal StanjeNaDan As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKPrometSvega(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Uses its own KarticeReq and KarticeResp types rather than the GKKarticeRequest pair used
        ''' by the other card reports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKKarticeDetaljiKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/GKKarticeDetaljiKnjizenjaResponse")>  _
        Function GKKarticeDetaljiKnjizenja(ByVal request As KarticeReq) As KarticeResp
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKKarticeDetaljiKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/GKKarticeDetaljiKnjizenjaResponse")>  _
        Function BeginGKKarticeDetaljiKnjizenja(ByVal request As KarticeReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKKarticeDetaljiKnjizenja(ByVal result As System.IAsyncResult) As KarticeResp
        
        ''' <summary>
        ''' Two list-like strings, Niz1 and Niz2, a date range, two flags and sMessage; the DataSet
        ''' and sMessage come back together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKKarticeIzvjestajObrJed", ReplyAction:="http://tempuri.org/ICloudGK/GKKarticeIzvjestajObrJedResponse")>  _
        Function GKKarticeIzvjestajObrJed(ByVal FirmaID As String, ByVal NazivIzvjestaja As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal PoDefiniciji As Boolean, ByVal bSamoTekuci As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKKarticeIzvjestajObrJed", ReplyAction:="http://tempuri.org/ICloudGK/GKKarticeIzvjestajObrJedResponse")>  _
        Function BeginGKKarticeIzvjestajObrJed(ByVal FirmaID As String, ByVal NazivIzvjestaja As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal PoDefiniciji As Boolean, ByVal bSamoTekuci As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKKarticeIzvjestajObrJed(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Twelve parameters, including four string slots, two dates, xNizResursa and two flags,
        ''' plus sMessage. The string slots share one type, so a misordered call still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajiBrzi", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajiBrziResponse")>  _
        Function KarticeIzvjestajiBrzi(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal xPar1 As String, ByVal xPar2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal datum1 As Date, ByVal datum2 As Date, ByVal xNizResursa As String, ByVal isPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends all twelve values and appends callback and asyncState; the returned DataSet and
        ''' sMessage come only from EndKarticeIzvjestajiBrzi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajiBrzi", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajiBrziResponse")>  _
        Function BeginKarticeIzvjestajiBrzi(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal xPar1 As String, ByVal xPar2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal datum1 As Date, ByVal datum2 As Date, ByVal xNizResursa As String, ByVal isPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKarticeIzvjestajiBrzi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no FirmaID, only ZaKupca, ZProps and xNizResursa, so nothing in the contract ties
        ''' the call to a company key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziCrnaLista", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziCrnaListaResponse")>  _
        Function KarticeIzvjestajBrziCrnaLista(ByVal ZaKupca As String, ByVal ZProps As String, ByVal xNizResursa As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziCrnaLista", ReplyAction:="http://tempuri.org/ICloudGK/KarticeIzvjestajBrziCrnaListaResponse")>  _
        Function BeginKarticeIzvjestajBrziCrnaLista(ByVal ZaKupca As String, ByVal ZProps As String, ByVal xNizResursa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKarticeIzvjestajBrziCrnaLista(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Month and year are each passed as Short alongside iVrsta, all three as separate values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateTreeListView", ReplyAction:="http://tempuri.org/ICloudGK/PopulateTreeListViewResponse")>  _
        Function PopulateTreeListView(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateTreeListView", ReplyAction:="http://tempuri.org/ICloudGK/PopulateTreeListViewResponse")>  _
        Function BeginPopulateTreeListView(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateTreeListView(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same purpose of supplying data for a tree view, but it returns bytes and takes iStatus
        ''' as a Boolean with a Period string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateTreeListView_Byte", ReplyAction:="http://tempuri.org/ICloudGK/PopulateTreeListView_ByteResponse")>  _
        Function PopulateTreeListView_Byte(ByVal Firma As String, ByVal iStatus As Boolean, ByVal Period As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateTreeListView_Byte", ReplyAction:="http://tempuri.org/ICloudGK/PopulateTreeListView_ByteResponse")>  _
        Function BeginPopulateTreeListView_Byte(ByVal Firma As String, ByVal iStatus As Boolean, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateTreeListView_Byte(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Knjizeno is a Byte, so only values 0 to 255 fit; Godina is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGrid", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridResponse")>  _
        Function PopulateGrid(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGrid", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridResponse")>  _
        Function BeginPopulateGrid(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A single GK_SS_SnimiReq in and a GK_SS_SnimiResponse out. SnimiStavku_Stalna uses the
        ''' very same pair of types under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SnimiStavku", ReplyAction:="http://tempuri.org/ICloudGK/SnimiStavkuResponse")>  _
        Function SnimiStavku(ByVal request As GK_SS_SnimiReq) As GK_SS_SnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SnimiStavku", ReplyAction:="http://tempuri.org/ICloudGK/SnimiStavkuResponse")>  _
        Function BeginSnimiStavku(ByVal request As GK_SS_SnimiReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiStavku(ByVal result As System.IAsyncResult) As GK_SS_SnimiResponse
        
        ''' <summary>
        ''' xStavke carries the items as one string. isDDC and NemojPisatiLog are Booleans, and
        ''' sMessage returns alongside the Boolean result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BrisiStavku", ReplyAction:="http://tempuri.org/ICloudGK/BrisiStavkuResponse")>  _
        Function BrisiStavku(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal NemojPisatiLog As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BrisiStavku", ReplyAction:="http://tempuri.org/ICloudGK/BrisiStavkuResponse")>  _
        Function BeginBrisiStavku(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal NemojPisatiLog As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Sends a DataSet and returns a Boolean with sMessage; RazmjenaSS below has the same
        ''' signature under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/RazmjenaGK", ReplyAction:="http://tempuri.org/ICloudGK/RazmjenaGKResponse")>  _
        Function RazmjenaGK(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/RazmjenaGK", ReplyAction:="http://tempuri.org/ICloudGK/RazmjenaGKResponse")>  _
        Function BeginRazmjenaGK(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRazmjenaGK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Identical signature to RazmjenaGK, separated only by the Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/RazmjenaSS", ReplyAction:="http://tempuri.org/ICloudGK/RazmjenaSSResponse")>  _
        Function RazmjenaSS(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/RazmjenaSS", ReplyAction:="http://tempuri.org/ICloudGK/RazmjenaSSResponse")>  _
        Function BeginRazmjenaSS(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRazmjenaSS(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Returns a String plus the ByRef Integer iRazmjenjeno. The DataSet parameter is named XDS
        ''' here, and that name is what the service sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/RazmjenaRM", ReplyAction:="http://tempuri.org/ICloudGK/RazmjenaRMResponse")>  _
        Function RazmjenaRM(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/RazmjenaRM", ReplyAction:="http://tempuri.org/ICloudGK/RazmjenaRMResponse")>  _
        Function BeginRazmjenaRM(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Gives back iRazmjenjeno first, then the String as the function result.
        ''' </summary>
        Function EndRazmjenaRM(ByRef iRazmjenjeno As Integer, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' izGK is a Boolean extra to BrisiNalog_Stalna's inputs; the Godina argument is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BrisiNalog", ReplyAction:="http://tempuri.org/ICloudGK/BrisiNalogResponse")>  _
        Function BrisiNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal izGK As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BrisiNalog", ReplyAction:="http://tempuri.org/ICloudGK/BrisiNalogResponse")>  _
        Function BeginBrisiNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal izGK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' iNacin is a Short selector, and GenerickiPartnerMaloprodaje is passed through as text;
        ''' returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SpajanjeStavki", ReplyAction:="http://tempuri.org/ICloudGK/SpajanjeStavkiResponse")>  _
        Function SpajanjeStavki(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal GODINA As Short, ByVal iNacin As Short, ByVal GenerickiPartnerMaloprodaje As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SpajanjeStavki", ReplyAction:="http://tempuri.org/ICloudGK/SpajanjeStavkiResponse")>  _
        Function BeginSpajanjeStavki(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal GODINA As Short, ByVal iNacin As Short, ByVal GenerickiPartnerMaloprodaje As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSpajanjeStavki(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' PrikaziPovezane is a Short, not a Boolean, so it is not limited to two states by the
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGridPovratNaloga", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridPovratNalogaResponse")>  _
        Function PopulateGridPovratNaloga(ByVal Firma As String, ByVal xPeriod As String, ByVal PrikaziPovezane As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGridPovratNaloga", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridPovratNalogaResponse")>  _
        Function BeginPopulateGridPovratNaloga(ByVal Firma As String, ByVal xPeriod As String, ByVal PrikaziPovezane As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridPovratNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same as PopulateGridPovratNaloga without the PrikaziPovezane argument, and it takes
        ''' FirmaID instead of Firma.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGridPovratNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridPovratNaloga_StalnaResponse")>  _
        Function PopulateGridPovratNaloga_Stalna(ByVal FirmaID As String, ByVal xPeriod As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGridPovratNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridPovratNaloga_StalnaResponse")>  _
        Function BeginPopulateGridPovratNaloga_Stalna(ByVal FirmaID As String, ByVal xPeriod As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridPovratNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' sTemplateID is an Integer despite its leading s; its name, not its type prefix, is what
        ''' the wire carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BrisiShemuKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/BrisiShemuKnjizenjaResponse")>  _
        Function BrisiShemuKnjizenja(ByVal Firma As String, ByVal sTemplateID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BrisiShemuKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/BrisiShemuKnjizenjaResponse")>  _
        Function BeginBrisiShemuKnjizenja(ByVal Firma As String, ByVal sTemplateID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiShemuKnjizenja(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isNew and a DataSet named DSS; returns an Integer with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SnimiShemuKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/SnimiShemuKnjizenjaResponse")>  _
        Function SnimiShemuKnjizenja(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SnimiShemuKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/SnimiShemuKnjizenjaResponse")>  _
        Function BeginSnimiShemuKnjizenja(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiShemuKnjizenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Returns a Date, which can never be Nothing, so a missing value has to be reported
        ''' through sMessage or a fault. Parameter names starting with an underscore are sent as
        ''' written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GetNalogDatum", ReplyAction:="http://tempuri.org/ICloudGK/GetNalogDatumResponse")>  _
        Function GetNalogDatum(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal _datum As Date, ByVal _Godina As Integer, ByRef sMessage As String) As Date
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GetNalogDatum", ReplyAction:="http://tempuri.org/ICloudGK/GetNalogDatumResponse")>  _
        Function BeginGetNalogDatum(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal _datum As Date, ByVal _Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetNalogDatum(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Date
        
        ''' <summary>
        ''' vrstaNaloga and gUserGodina as Integer; returns a String alongside sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GetZadnjiNalog", ReplyAction:="http://tempuri.org/ICloudGK/GetZadnjiNalogResponse")>  _
        Function GetZadnjiNalog(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal gUserGodina As Integer, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GetZadnjiNalog", ReplyAction:="http://tempuri.org/ICloudGK/GetZadnjiNalogResponse")>  _
        Function BeginGetZadnjiNalog(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal gUserGodina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetZadnjiNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a lone DataTable. WCF can serialize a DataTable only when it has a TableName, so
        ''' the service must name the table it sends back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/LoadStavku", ReplyAction:="http://tempuri.org/ICloudGK/LoadStavkuResponse")>  _
        Function LoadStavku(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/LoadStavku", ReplyAction:="http://tempuri.org/ICloudGK/LoadStavkuResponse")>  _
        Function BeginLoadStavku(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLoadStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataTable
        
        ''' <summary>
        ''' GODINA is a Short here, while ProvjeraDatumaNaloga_Stalna takes an Integer, so the two
        ''' calls need different argument types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ProvjeraDatumaNaloga", ReplyAction:="http://tempuri.org/ICloudGK/ProvjeraDatumaNalogaResponse")>  _
        Function ProvjeraDatumaNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ProvjeraDatumaNaloga", ReplyAction:="http://tempuri.org/ICloudGK/ProvjeraDatumaNalogaResponse")>  _
        Function BeginProvjeraDatumaNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProvjeraDatumaNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Same inputs as ProvjeraDatumaNaloga but returns a String rather than a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PromjeniDatumNaloga", ReplyAction:="http://tempuri.org/ICloudGK/PromjeniDatumNalogaResponse")>  _
        Function PromjeniDatumNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PromjeniDatumNaloga", ReplyAction:="http://tempuri.org/ICloudGK/PromjeniDatumNalogaResponse")>  _
        Function BeginPromjeniDatumNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPromjeniDatumNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Three ByRef outputs, PrethodniSaldo, PrethodniDatum and sMessage, arrive together with
        ''' the String result. iGodina is a Short and dtDok a Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PrethodniSaldoBlagajne", ReplyAction:="http://tempuri.org/ICloudGK/PrethodniSaldoBlagajneResponse")>  _
        Function PrethodniSaldoBlagajne(ByVal Firma As String, ByVal KontoBlagajne As String, ByVal sVN As String, ByVal sNalog As String, ByVal iGodina As Short, ByVal dtDok As Date, ByRef PrethodniSaldo As Decimal, ByRef PrethodniDatum As Date, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PrethodniSaldoBlagajne", ReplyAction:="http://tempuri.org/ICloudGK/PrethodniSaldoBlagajneResponse")>  _
        Function BeginPrethodniSaldoBlagajne(ByVal Firma As String, ByVal KontoBlagajne As String, ByVal sVN As String, ByVal sNalog As String, ByVal iGodina As Short, ByVal dtDok As Date, ByRef PrethodniSaldo As Decimal, ByRef PrethodniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Receives PrethodniSaldo, PrethodniDatum and sMessage in that order, then the String; the
        ''' Decimal and Date outputs can never be Nothing.
        ''' </summary>
        Function EndPrethodniSaldoBlagajne(ByRef PrethodniSaldo As Decimal, ByRef PrethodniDatum As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Rashod is a Short, not a Boolean; Sifra is the only string key besides Firma.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/UpdateFlagRashod", ReplyAction:="http://tempuri.org/ICloudGK/UpdateFlagRashodResponse")>  _
        Function UpdateFlagRashod(ByVal Firma As String, ByVal Sifra As String, ByVal Rashod As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/UpdateFlagRashod", ReplyAction:="http://tempuri.org/ICloudGK/UpdateFlagRashodResponse")>  _
        Function BeginUpdateFlagRashod(ByVal Firma As String, ByVal Sifra As String, ByVal Rashod As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUpdateFlagRashod(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The argument order differs from GetNalogDatum: Godina, a Short, comes before _datum, and
        ''' there is no trailing Integer year. Copying a call from one to the other needs
        ''' reordering.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GetNalogDatum_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/GetNalogDatum_StalnaResponse")>  _
        Function GetNalogDatum_Stalna(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, ByVal _datum As Date, ByRef sMessage As String) As Date
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GetNalogDatum_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/GetNalogDatum_StalnaResponse")>  _
        Function BeginGetNalogDatum_Stalna(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, ByVal _datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetNalogDatum_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Date
        
        ''' <summary>
        ''' UserGodina is an Integer, matching GetZadnjiNalog's year argument but under a different
        ''' parameter name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GetZadnjiNalog_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/GetZadnjiNalog_StalnaResponse")>  _
        Function GetZadnjiNalog_Stalna(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal UserGodina As Integer, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GetZadnjiNalog_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/GetZadnjiNalog_StalnaResponse")>  _
        Function BeginGetZadnjiNalog_Stalna(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal UserGodina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetZadnjiNalog_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Godina is an Integer here, whereas ProvjeraDatumaNaloga takes a Short, despite the
        ''' otherwise matching parameter list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ProvjeraDatumaNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/ProvjeraDatumaNaloga_StalnaResponse")>  _
        Function ProvjeraDatumaNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal kontrolniDatum As Date, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ProvjeraDatumaNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/ProvjeraDatumaNaloga_StalnaResponse")>  _
        Function BeginProvjeraDatumaNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal kontrolniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProvjeraDatumaNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Unlike PromjeniDatumNaloga, there is no sMessage, so the String return and faults are
        ''' the only outputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PromjeniDatumNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PromjeniDatumNaloga_StalnaResponse")>  _
        Function PromjeniDatumNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal kontrolniDatum As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PromjeniDatumNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PromjeniDatumNaloga_StalnaResponse")>  _
        Function BeginPromjeniDatumNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal kontrolniDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPromjeniDatumNaloga_Stalna(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a DataTable, which needs a TableName to serialize, like LoadStavku.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/LoadStavku_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/LoadStavku_StalnaResponse")>  _
        Function LoadStavku_Stalna(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/LoadStavku_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/LoadStavku_StalnaResponse")>  _
        Function BeginLoadStavku_Stalna(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLoadStavku_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataTable
        
        ''' <summary>
        ''' Same GK_SS_SnimiReq and GK_SS_SnimiResponse types as SnimiStavku; only the Action
        ''' differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/SnimiStavku_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/SnimiStavku_StalnaResponse")>  _
        Function SnimiStavku_Stalna(ByVal request As GK_SS_SnimiReq) As GK_SS_SnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/SnimiStavku_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/SnimiStavku_StalnaResponse")>  _
        Function BeginSnimiStavku_Stalna(ByVal request As GK_SS_SnimiReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiStavku_Stalna(ByVal result As System.IAsyncResult) As GK_SS_SnimiResponse
        
        ''' <summary>
        ''' Same parameters and types as PopulateGrid, including the Byte Knjizeno, under a separate
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGrid_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGrid_StalnaResponse")>  _
        Function PopulateGrid_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGrid_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGrid_StalnaResponse")>  _
        Function BeginPopulateGrid_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGrid_Stalna(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID and sMessage only; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGrid_Stalna_Knjizenje", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGrid_Stalna_KnjizenjeResponse")>  _
        Function PopulateGrid_Stalna_Knjizenje(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGrid_Stalna_Knjizenje", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGrid_Stalna_KnjizenjeResponse")>  _
        Function BeginPopulateGrid_Stalna_Knjizenje(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGrid_Stalna_Knjizenje(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends two DataSets, xDS and DSPosto, in one request, so both count toward the message
        ''' size limit. bSaGK is a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Knjizi_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/Knjizi_StalnaResponse")>  _
        Function Knjizi_Stalna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal bSaGK As Boolean, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Knjizi_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/Knjizi_StalnaResponse")>  _
        Function BeginKnjizi_Stalna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal bSaGK As Boolean, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKnjizi_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Same parameters as PopulateTreeListView, with Short month and year values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateTreeListView_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateTreeListView_StalnaResponse")>  _
        Function PopulateTreeListView_Stalna(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateTreeListView_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateTreeListView_StalnaResponse")>  _
        Function BeginPopulateTreeListView_Stalna(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateTreeListView_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Matches BrisiNalog without the izGK flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BrisiNalog_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/BrisiNalog_StalnaResponse")>  _
        Function BrisiNalog_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BrisiNalog_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/BrisiNalog_StalnaResponse")>  _
        Function BeginBrisiNalog_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiNalog_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Matches BrisiStavku without the NemojPisatiLog flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BrisiStavku_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/BrisiStavku_StalnaResponse")>  _
        Function BrisiStavku_Stalna(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BrisiStavku_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/BrisiStavku_StalnaResponse")>  _
        Function BeginBrisiStavku_Stalna(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiStavku_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Sends a DataSet and two Booleans and gets a DataSet back with sMessage, so both
        ''' directions carry table data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/KnjiziResponse")>  _
        Function Knjizi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal bKnjizi As Boolean, ByVal JeLiZbirno As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/KnjiziResponse")>  _
        Function BeginKnjizi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal bKnjizi As Boolean, ByVal JeLiZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKnjizi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a Boolean and also fills the ByRef DatumNaloga and sMessage. DatumNaloga is sent
        ''' as an input too, because ByRef values travel both ways.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/DaliVecPostojiOvajNalog", ReplyAction:="http://tempuri.org/ICloudGK/DaliVecPostojiOvajNalogResponse")>  _
        Function DaliVecPostojiOvajNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef DatumNaloga As Date, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/DaliVecPostojiOvajNalog", ReplyAction:="http://tempuri.org/ICloudGK/DaliVecPostojiOvajNalogResponse")>  _
        Function BeginDaliVecPostojiOvajNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef DatumNaloga As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Receives DatumNaloga, then sMessage, then the Boolean result.
        ''' </summary>
        Function EndDaliVecPostojiOvajNalog(ByRef DatumNaloga As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Two date bounds, three strings and the Samo Short, plus sMessage; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KUFKIF_Standard", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_StandardResponse")>  _
        Function KUFKIF_Standard(ByVal Firma As String, ByVal KUFKIF As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal VN As String, ByVal Samo As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KUFKIF_Standard", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_StandardResponse")>  _
        Function BeginKUFKIF_Standard(ByVal Firma As String, ByVal KUFKIF As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal VN As String, ByVal Samo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKUFKIF_Standard(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat is ByRef, so the start date is sent and a possibly different value comes back from
        ''' the service. DoDat stays ByVal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KIF_Prosireni", ReplyAction:="http://tempuri.org/ICloudGK/KIF_ProsireniResponse")>  _
        Function KIF_Prosireni(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal Samo As Short, ByVal Vrsta As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KIF_Prosireni", ReplyAction:="http://tempuri.org/ICloudGK/KIF_ProsireniResponse")>  _
        Function BeginKIF_Prosireni(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal Samo As Short, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns OdDat before sMessage, following the ByRef order of the blocking declaration.
        ''' </summary>
        Function EndKIF_Prosireni(ByRef OdDat As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Plain date range and firmaID in lowercase form; no sMessage, so the DataSet and faults
        ''' are the only outputs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/DPDVObrazac", ReplyAction:="http://tempuri.org/ICloudGK/DPDVObrazacResponse")>  _
        Function DPDVObrazac(ByVal firmaID As String, ByVal OdDat As Date, ByVal DoDat As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/DPDVObrazac", ReplyAction:="http://tempuri.org/ICloudGK/DPDVObrazacResponse")>  _
        Function BeginDPDVObrazac(ByVal firmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDPDVObrazac(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Like KIF_Prosireni, passes OdDat ByRef, so the start date can be adjusted in the reply
        ''' next to sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PDVObrazac", ReplyAction:="http://tempuri.org/ICloudGK/PDVObrazacResponse")>  _
        Function PDVObrazac(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PDVObrazac", ReplyAction:="http://tempuri.org/ICloudGK/PDVObrazacResponse")>  _
        Function BeginPDVObrazac(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPDVObrazac(ByRef OdDat As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Two Dates and two Booleans along with identifying strings; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ZakljucnaKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/ZakljucnaKnjizenjaResponse")>  _
        Function ZakljucnaKnjizenja(ByVal Firma As String, ByVal sVN As String, ByVal sNALOG As String, ByVal dtdatumNaloga As Date, ByVal bPoObrJed As Boolean, ByVal bGalrania As Boolean, ByVal dtDatumOd As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ZakljucnaKnjizenja", ReplyAction:="http://tempuri.org/ICloudGK/ZakljucnaKnjizenjaResponse")>  _
        Function BeginZakljucnaKnjizenja(ByVal Firma As String, ByVal sVN As String, ByVal sNALOG As String, ByVal dtdatumNaloga As Date, ByVal bPoObrJed As Boolean, ByVal bGalrania As Boolean, ByVal dtDatumOd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZakljucnaKnjizenja(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' iTip is a Short selector; returns a DataSet with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGW_Stalna_Servisi", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGW_Stalna_ServisiResponse")>  _
        Function PopulateGW_Stalna_Servisi(ByVal Firma As String, ByVal iTip As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGW_Stalna_Servisi", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGW_Stalna_ServisiResponse")>  _
        Function BeginPopulateGW_Stalna_Servisi(ByVal Firma As String, ByVal iTip As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGW_Stalna_Servisi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xNizKandidata carries the candidates as one string. AmortizacijaDnevna_Stalna below has
        ''' the same signature under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Amortizacija_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/Amortizacija_StalnaResponse")>  _
        Function Amortizacija_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Amortizacija_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/Amortizacija_StalnaResponse")>  _
        Function BeginAmortizacija_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAmortizacija_Stalna(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Parameter for parameter the same as Amortizacija_Stalna; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/AmortizacijaDnevna_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/AmortizacijaDnevna_StalnaResponse")>  _
        Function AmortizacijaDnevna_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/AmortizacijaDnevna_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/AmortizacijaDnevna_StalnaResponse")>  _
        Function BeginAmortizacijaDnevna_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAmortizacijaDnevna_Stalna(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' A single end date rather than a range, plus NizKandidata and Opis.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Rashod_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/Rashod_StalnaResponse")>  _
        Function Rashod_Stalna(ByVal Firma As String, ByVal NizKandidata As String, ByVal DoDat As Date, ByVal Opis As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Rashod_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/Rashod_StalnaResponse")>  _
        Function BeginRashod_Stalna(ByVal Firma As String, ByVal NizKandidata As String, ByVal DoDat As Date, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRashod_Stalna(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Sirina is ByRef, so an Integer width can be adjusted by the service and returned with
        ''' sMessage and the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BrutoBilansReport", ReplyAction:="http://tempuri.org/ICloudGK/BrutoBilansReportResponse")>  _
        Function BrutoBilansReport(ByVal Firma As String, ByRef Sirina As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xObrJed As String, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BrutoBilansReport", ReplyAction:="http://tempuri.org/ICloudGK/BrutoBilansReportResponse")>  _
        Function BeginBrutoBilansReport(ByVal Firma As String, ByRef Sirina As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xObrJed As String, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Receives Sirina, then sMessage, then the DataSet.
        ''' </summary>
        Function EndBrutoBilansReport(ByRef Sirina As Integer, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A reduced set of BrutoBilansReport's inputs, with no Sirina, no xObrJed and no language
        ''' or subtotal flags.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/BrutoBilansReport_SuperAnalitika", ReplyAction:="http://tempuri.org/ICloudGK/BrutoBilansReport_SuperAnalitikaResponse")>  _
        Function BrutoBilansReport_SuperAnalitika(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/BrutoBilansReport_SuperAnalitika", ReplyAction:="http://tempuri.org/ICloudGK/BrutoBilansReport_SuperAnalitikaResponse")>  _
        Function BeginBrutoBilansReport_SuperAnalitika(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrutoBilansReport_SuperAnalitika(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' zaGodinu and Vrsta are Shorts; returns a DataSet with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGW", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGWResponse")>  _
        Function KUFKIF_PopulateGW(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGW", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGWResponse")>  _
        Function BeginKUFKIF_PopulateGW(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKUFKIF_PopulateGW(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as KUFKIF_PopulateGW, but returns bytes plus a ByRef isZip, so the caller
        ''' reads isZip from the same reply as the array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGW_Byte", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGW_ByteResponse")>  _
        Function KUFKIF_PopulateGW_Byte(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef isZip As Boolean, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGW_Byte", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_PopulateGW_ByteResponse")>  _
        Function BeginKUFKIF_PopulateGW_Byte(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef isZip As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns isZip, then sMessage, then the bytes.
        ''' </summary>
        Function EndKUFKIF_PopulateGW_Byte(ByRef isZip As Boolean, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' An Integer ID selects the record; returns a DataSet and sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KUFKIF_Load", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_LoadResponse")>  _
        Function KUFKIF_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KUFKIF_Load", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_LoadResponse")>  _
        Function BeginKUFKIF_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKUFKIF_Load(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes MyPosiljalac and a DataSet; returns a Boolean with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KUFKIF_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_SnimiResponse")>  _
        Function KUFKIF_Snimi(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KUFKIF_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/KUFKIF_SnimiResponse")>  _
        Function BeginKUFKIF_Snimi(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKUFKIF_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' xNalozi carries several identifiers in one string; returns bytes with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_SS_NaloziReport_Byte", ReplyAction:="http://tempuri.org/ICloudGK/GK_SS_NaloziReport_ByteResponse")>  _
        Function GK_SS_NaloziReport_Byte(ByVal Firma As String, ByVal xNalozi As String, ByVal iVrsta As Short, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_SS_NaloziReport_Byte", ReplyAction:="http://tempuri.org/ICloudGK/GK_SS_NaloziReport_ByteResponse")>  _
        Function BeginGK_SS_NaloziReport_Byte(ByVal Firma As String, ByVal xNalozi As String, ByVal iVrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_SS_NaloziReport_Byte(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' IsOneWay, so there is no ReplyAction: the call returns once the transport accepts the
        ''' message, and errors raised on the service are never reported to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudGK/PromjenaDatumaNaDijeluNaloga")>  _
        Sub PromjenaDatumaNaDijeluNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal btStatus As Byte, ByVal NaDatum As Date)
        
        ''' <summary>
        ''' Repeats IsOneWay, so both forms describe the same one-way operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PromjenaDatumaNaDijeluNaloga")>  _
        Function BeginPromjenaDatumaNaDijeluNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal btStatus As Byte, ByVal NaDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes once the message has been sent; it cannot deliver a service-side fault,
        ''' because none is returned.
        ''' </summary>
        Sub EndPromjenaDatumaNaDijeluNaloga(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same two-string signature as PopulateCBOGodinaSS and PopulateCBOGodinaSSInventura.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateCBOGodina", ReplyAction:="http://tempuri.org/ICloudGK/PopulateCBOGodinaResponse")>  _
        Function PopulateCBOGodina(ByVal firmaID As String, ByVal xres1 As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateCBOGodina", ReplyAction:="http://tempuri.org/ICloudGK/PopulateCBOGodinaResponse")>  _
        Function BeginPopulateCBOGodina(ByVal firmaID As String, ByVal xres1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateCBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Separated from PopulateCBOGodina only by its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSS", ReplyAction:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSSResponse")>  _
        Function PopulateCBOGodinaSS(ByVal firmaID As String, ByVal xres1 As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSS", ReplyAction:="http://tempuri.org/ICloudGK/PopulateCBOGodinaSSResponse")>  _
        Function BeginPopulateCBOGodinaSS(ByVal firmaID As String, ByVal xres1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateCBOGodinaSS(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String array; a nil array deserializes to Nothing, so callers should test
        ''' before iterating.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKGodineProknjizene", ReplyAction:="http://tempuri.org/ICloudGK/GKGodineProknjizeneResponse")>  _
        Function GKGodineProknjizene(ByVal FirmaID As String, ByRef sMessage As String) As String()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKGodineProknjizene", ReplyAction:="http://tempuri.org/ICloudGK/GKGodineProknjizeneResponse")>  _
        Function BeginGKGodineProknjizene(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKGodineProknjizene(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String()
        
        ''' <summary>
        ''' FirmaID only, returning a DataSet with no message text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKGodineZbogZakljucavanja", ReplyAction:="http://tempuri.org/ICloudGK/GKGodineZbogZakljucavanjaResponse")>  _
        Function GKGodineZbogZakljucavanja(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKGodineZbogZakljucavanja", ReplyAction:="http://tempuri.org/ICloudGK/GKGodineZbogZakljucavanjaResponse")>  _
        Function BeginGKGodineZbogZakljucavanja(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKGodineZbogZakljucavanja(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Period goes as a string whose format the service defines; returns a DataSet and
        ''' sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGridNaloga", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridNalogaResponse")>  _
        Function PopulateGridNaloga(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGridNaloga", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridNalogaResponse")>  _
        Function BeginPopulateGridNaloga(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical signature to PopulateGridNaloga under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PopulateGridNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridNaloga_StalnaResponse")>  _
        Function PopulateGridNaloga_Stalna(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PopulateGridNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PopulateGridNaloga_StalnaResponse")>  _
        Function BeginPopulateGridNaloga_Stalna(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The Tip Short selects the result; ImportIzvoda_PravilaZaServis below has the same
        ''' signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ImportIzvoda_Pravila", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_PravilaResponse")>  _
        Function ImportIzvoda_Pravila(ByVal FirmaID As String, ByVal Tip As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ImportIzvoda_Pravila", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_PravilaResponse")>  _
        Function BeginImportIzvoda_Pravila(ByVal FirmaID As String, ByVal Tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportIzvoda_Pravila(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as ImportIzvoda_Pravila, separated by its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ImportIzvoda_PravilaZaServis", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_PravilaZaServisResponse")>  _
        Function ImportIzvoda_PravilaZaServis(ByVal FirmaID As String, ByVal Tip As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ImportIzvoda_PravilaZaServis", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_PravilaZaServisResponse")>  _
        Function BeginImportIzvoda_PravilaZaServis(ByVal FirmaID As String, ByVal Tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportIzvoda_PravilaZaServis(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Single KnjizenjeServisom request; ImportIzvoda_KnjizenjeServisom2 sends the same request
        ''' type but gets back KnjizenjeServisomResponse2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisom", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisomResponse")>  _
        Function ImportIzvoda_KnjizenjeServisom(ByVal request As KnjizenjeServisom) As KnjizenjeServisomResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisom", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisomResponse")>  _
        Function BeginImportIzvoda_KnjizenjeServisom(ByVal request As KnjizenjeServisom, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportIzvoda_KnjizenjeServisom(ByVal result As System.IAsyncResult) As KnjizenjeServisomResponse
        
        ''' <summary>
        ''' Same request as ImportIzvoda_KnjizenjeServisom; switching between the two changes the
        ''' response type the caller must handle.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisom2", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisom2Response")>  _
        Function ImportIzvoda_KnjizenjeServisom2(ByVal request As KnjizenjeServisom) As KnjizenjeServisomResponse2
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisom2", ReplyAction:="http://tempuri.org/ICloudGK/ImportIzvoda_KnjizenjeServisom2Response")>  _
        Function BeginImportIzvoda_KnjizenjeServisom2(ByVal request As KnjizenjeServisom, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportIzvoda_KnjizenjeServisom2(ByVal result As System.IAsyncResult) As KnjizenjeServisomResponse2
        
        ''' <summary>
        ''' xDS and IsNew go in; the Integer result and sMessage come back together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PravilaIzvoda_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/PravilaIzvoda_SnimiResponse")>  _
        Function PravilaIzvoda_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal IsNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PravilaIzvoda_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/PravilaIzvoda_SnimiResponse")>  _
        Function BeginPravilaIzvoda_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal IsNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPravilaIzvoda_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' An Integer iID identifies the item; the Boolean reply carries no reason for a False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PravilaIzvoda_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/PravilaIzvoda_BrisiResponse")>  _
        Function PravilaIzvoda_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PravilaIzvoda_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/PravilaIzvoda_BrisiResponse")>  _
        Function BeginPravilaIzvoda_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPravilaIzvoda_Brisi(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The company parameter is spelled FrimaID, and since names form the message elements,
        ''' that spelling must stay. Vrsta and isDatNalog are both Shorts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/StalnaRekapitulacija", ReplyAction:="http://tempuri.org/ICloudGK/StalnaRekapitulacijaResponse")>  _
        Function StalnaRekapitulacija(ByVal FrimaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal isDatNalog As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/StalnaRekapitulacija", ReplyAction:="http://tempuri.org/ICloudGK/StalnaRekapitulacijaResponse")>  _
        Function BeginStalnaRekapitulacija(ByVal FrimaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal isDatNalog As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStalnaRekapitulacija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xNiz is a single string; returns a DataSet with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/StalnaPlocice", ReplyAction:="http://tempuri.org/ICloudGK/StalnaPlociceResponse")>  _
        Function StalnaPlocice(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/StalnaPlocice", ReplyAction:="http://tempuri.org/ICloudGK/StalnaPlociceResponse")>  _
        Function BeginStalnaPlocice(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStalnaPlocice(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' deDatum is a Date; returns a Boolean alongside sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/PovratNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PovratNaloga_StalnaResponse")>  _
        Function PovratNaloga_Stalna(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal deDatum As Date, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/PovratNaloga_Stalna", ReplyAction:="http://tempuri.org/ICloudGK/PovratNaloga_StalnaResponse")>  _
        Function BeginPovratNaloga_Stalna(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal deDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPovratNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Filter is a Short; returns a DataSet and sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Preknjizavanje_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_PopulateGridResponse")>  _
        Function Preknjizavanje_PopulateGrid(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Preknjizavanje_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_PopulateGridResponse")>  _
        Function BeginPreknjizavanje_PopulateGrid(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPreknjizavanje_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes xDS and isNew and returns an Integer, with no message output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_SnimiResponse")>  _
        Function Preknjizavanje_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_SnimiResponse")>  _
        Function BeginPreknjizavanje_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPreknjizavanje_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' An Integer iID; the Boolean reply is the only outcome besides a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_BrisiResponse")>  _
        Function Preknjizavanje_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_BrisiResponse")>  _
        Function BeginPreknjizavanje_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPreknjizavanje_Brisi(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' One-way: the caller learns neither when the service finishes nor whether it succeeded.
        ''' Preknjizavanje_Preknjizi_SaPorukom below takes the same input but waits for a String
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Preknjizi")>  _
        Sub Preknjizavanje_Preknjizi(ByVal FirmaID As String)
        
        ''' <summary>
        ''' Marked one-way like the blocking form; its End has nothing to return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Preknjizi")>  _
        Function BeginPreknjizavanje_Preknjizi(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes after sending and cannot surface a service-side fault.
        ''' </summary>
        Sub EndPreknjizavanje_Preknjizi(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Request-reply counterpart of Preknjizavanje_Preknjizi; it blocks until the service
        ''' answers with a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Preknjizi_SaPorukom", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_Preknjizi_SaPorukomResponse")>  _
        Function Preknjizavanje_Preknjizi_SaPorukom(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Preknjizavanje_Preknjizi_SaPorukom", ReplyAction:="http://tempuri.org/ICloudGK/Preknjizavanje_Preknjizi_SaPorukomResponse")>  _
        Function BeginPreknjizavanje_Preknjizi_SaPorukom(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPreknjizavanje_Preknjizi_SaPorukom(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' iVrsta as Short and a single Datum; returns a DataSet with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Stalna_Izvjestaj5Polja", ReplyAction:="http://tempuri.org/ICloudGK/Stalna_Izvjestaj5PoljaResponse")>  _
        Function Stalna_Izvjestaj5Polja(ByVal FirmaID As String, ByVal iVrsta As Short, ByVal Datum As Date, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Stalna_Izvjestaj5Polja", ReplyAction:="http://tempuri.org/ICloudGK/Stalna_Izvjestaj5PoljaResponse")>  _
        Function BeginStalna_Izvjestaj5Polja(ByVal FirmaID As String, ByVal iVrsta As Short, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStalna_Izvjestaj5Polja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' iTip is a Short; a date range and FirmaID are the other inputs, and there is no message
        ''' output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GlavnaKnjiga_Statistika", ReplyAction:="http://tempuri.org/ICloudGK/GlavnaKnjiga_StatistikaResponse")>  _
        Function GlavnaKnjiga_Statistika(ByVal FirmaID As String, ByVal odDat As Date, ByVal DoDat As Date, ByVal iTip As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GlavnaKnjiga_Statistika", ReplyAction:="http://tempuri.org/ICloudGK/GlavnaKnjiga_StatistikaResponse")>  _
        Function BeginGlavnaKnjiga_Statistika(ByVal FirmaID As String, ByVal odDat As Date, ByVal DoDat As Date, ByVal iTip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGlavnaKnjiga_Statistika(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Eleven inputs: four Booleans, a Short, an Integer BrojDana, another Short and a partner
        ''' list string, plus sMessage. Several neighbouring Booleans make argument order easy to
        ''' get wrong without a compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_ZatvaranjeRacuna", ReplyAction:="http://tempuri.org/ICloudGK/GK_ZatvaranjeRacunaResponse")>  _
        Function GK_ZatvaranjeRacuna(ByVal FirmaID As String, ByVal naDan As Date, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal isIOS As Boolean, ByVal bSamoNule As Boolean, ByVal isPoDok As Boolean, ByVal Knjizeno As Short, ByVal BrojDana As Integer, ByVal isKamate As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Passes all eleven inputs and sMessage, then callback and asyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_ZatvaranjeRacuna", ReplyAction:="http://tempuri.org/ICloudGK/GK_ZatvaranjeRacunaResponse")>  _
        Function BeginGK_ZatvaranjeRacuna(ByVal FirmaID As String, ByVal naDan As Date, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal isIOS As Boolean, ByVal bSamoNule As Boolean, ByVal isPoDok As Boolean, ByVal Knjizeno As Short, ByVal BrojDana As Integer, ByVal isKamate As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_ZatvaranjeRacuna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' sTip is a string selector; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_Rucno_Partneri", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_PartneriResponse")>  _
        Function GK_Rucno_Partneri(ByVal FirmaID As String, ByVal sTip As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Partneri", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_PartneriResponse")>  _
        Function BeginGK_Rucno_Partneri(ByVal FirmaID As String, ByVal sTip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_Rucno_Partneri(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xNizPartnera carries partners as one string, together with two Booleans; the DataSet and
        ''' sMessage come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_Rucno_Racuni", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_RacuniResponse")>  _
        Function GK_Rucno_Racuni(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal SamoOtvoreniRacuni As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Racuni", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_RacuniResponse")>  _
        Function BeginGK_Rucno_Racuni(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal SamoOtvoreniRacuni As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_Rucno_Racuni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' VezniID is an Integer key; isKupci is the other input.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_Vezane", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_VezaneResponse")>  _
        Function GK_Rucno_Uplate_Vezane(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal isKupci As Boolean) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_Vezane", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_VezaneResponse")>  _
        Function BeginGK_Rucno_Uplate_Vezane(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal isKupci As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_Rucno_Uplate_Vezane(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Partner string and isKupci in; DataSet out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_Slobodne", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_SlobodneResponse")>  _
        Function GK_Rucno_Uplate_Slobodne(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_Slobodne", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_Uplate_SlobodneResponse")>  _
        Function BeginGK_Rucno_Uplate_Slobodne(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_Rucno_Uplate_Slobodne(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' One-way, so the caller is not told whether the link between GKMID and VezniID was
        ''' written. GK_RazduziVezni below takes exactly these arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Update_Vezni")>  _
        Sub GK_Rucno_Update_Vezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Update_Vezni")>  _
        Function BeginGK_Rucno_Update_Vezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndGK_Rucno_Update_Vezni(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Iznos is Decimal and Vrsta Short; unlike the two one-way calls around it, this one waits
        ''' for a String reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_Rucno_Split", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_SplitResponse")>  _
        Function GK_Rucno_Split(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal Iznos As Decimal, ByVal Vrsta As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_Rucno_Split", ReplyAction:="http://tempuri.org/ICloudGK/GK_Rucno_SplitResponse")>  _
        Function BeginGK_Rucno_Split(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal Iznos As Decimal, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_Rucno_Split(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Four GrupaDo Short values follow the partner list, date and two flags. Their order is
        ''' positional for callers, and the contract does not require them to increase.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_AnalizaRizika", ReplyAction:="http://tempuri.org/ICloudGK/GK_AnalizaRizikaResponse")>  _
        Function GK_AnalizaRizika(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal NaDan As Date, ByVal isKupci As Boolean, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_AnalizaRizika", ReplyAction:="http://tempuri.org/ICloudGK/GK_AnalizaRizikaResponse")>  _
        Function BeginGK_AnalizaRizika(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal NaDan As Date, ByVal isKupci As Boolean, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_AnalizaRizika(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' One-way with the same three parameters as GK_Rucno_Update_Vezni; the two differ only in
        ''' Action, and neither returns anything.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudGK/GK_RazduziVezni")>  _
        Sub GK_RazduziVezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_RazduziVezni")>  _
        Function BeginGK_RazduziVezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndGK_RazduziVezni(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Date range in, DataSet out, with no message text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_BilansUspjeha", ReplyAction:="http://tempuri.org/ICloudGK/GK_BilansUspjehaResponse")>  _
        Function GK_BilansUspjeha(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_BilansUspjeha", ReplyAction:="http://tempuri.org/ICloudGK/GK_BilansUspjehaResponse")>  _
        Function BeginGK_BilansUspjeha(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_BilansUspjeha(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A single Datum rather than a range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_BilansStanja", ReplyAction:="http://tempuri.org/ICloudGK/GK_BilansStanjaResponse")>  _
        Function GK_BilansStanja(ByVal FirmaID As String, ByVal Datum As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_BilansStanja", ReplyAction:="http://tempuri.org/ICloudGK/GK_BilansStanjaResponse")>  _
        Function BeginGK_BilansStanja(ByVal FirmaID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_BilansStanja(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID only; GK_GodisnjiObrasci_Snimi below sends a DataSet back under the same prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_Load", ReplyAction:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_LoadResponse")>  _
        Function GK_GodisnjiObrasci_Load(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_Load", ReplyAction:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_LoadResponse")>  _
        Function BeginGK_GodisnjiObrasci_Load(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_GodisnjiObrasci_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends xDS and returns a Boolean; the reason for a False is not carried back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_SnimiResponse")>  _
        Function GK_GodisnjiObrasci_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_SnimiResponse")>  _
        Function BeginGK_GodisnjiObrasci_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_GodisnjiObrasci_Snimi(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Date range plus the nizKontaVoda string; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_ExcelPriprema", ReplyAction:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_ExcelPripremaResponse")>  _
        Function GK_GodisnjiObrasci_ExcelPriprema(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal nizKontaVoda As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_ExcelPriprema", ReplyAction:="http://tempuri.org/ICloudGK/GK_GodisnjiObrasci_ExcelPripremaResponse")>  _
        Function BeginGK_GodisnjiObrasci_ExcelPriprema(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal nizKontaVoda As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGK_GodisnjiObrasci_ExcelPriprema(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Another user of the GKKarticeRequest/RobnoResponseByte pair, alongside the three
        ''' KarticeIzvjestajBrzi operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KontaPartneriIzvjestajByte", ReplyAction:="http://tempuri.org/ICloudGK/KontaPartneriIzvjestajByteResponse")>  _
        Function KontaPartneriIzvjestajByte(ByVal request As GKKarticeRequest) As RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KontaPartneriIzvjestajByte", ReplyAction:="http://tempuri.org/ICloudGK/KontaPartneriIzvjestajByteResponse")>  _
        Function BeginKontaPartneriIzvjestajByte(ByVal request As GKKarticeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKontaPartneriIzvjestajByte(ByVal result As System.IAsyncResult) As RobnoResponseByte
        
        ''' <summary>
        ''' Godina_0AsAll is an Integer passed as given; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Cesije_Grid", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_GridResponse")>  _
        Function Cesije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Cesije_Grid", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_GridResponse")>  _
        Function BeginCesije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCesije_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' An Integer ID selects the DataSet; keyed by FirmaID, while its neighbours use Firma.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Cesije_KnjizenjeGrid", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_KnjizenjeGridResponse")>  _
        Function Cesije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Cesije_KnjizenjeGrid", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_KnjizenjeGridResponse")>  _
        Function BeginCesije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCesije_KnjizenjeGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A request-reply Sub: the caller waits for the empty reply, so any failure arrives as a
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Cesije_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_BrisiResponse")>  _
        Sub Cesije_Brisi(ByVal Firma As String, ByVal ID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Cesije_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_BrisiResponse")>  _
        Function BeginCesije_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndCesije_Brisi(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Thirteen inputs, among them the Decimal Iznos, a Date, the Tip Short, two Konto strings
        ''' and IsNew; returns an Integer. Five adjacent strings at the start make misordered calls
        ''' compile silently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Cesije_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_SnimiResponse")>  _
        Function Cesije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Cesus As String, ByVal Cedent As String, ByVal Cesionar As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal Tip As Short, ByVal KontoPot As String, ByVal KontoObav As String, ByVal IsNew As Boolean, ByVal Napomena As String) As Integer
        
        ''' <summary>
        ''' Sends all thirteen values, then callback and asyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Cesije_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_SnimiResponse")>  _
        Function BeginCesije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Cesus As String, ByVal Cedent As String, ByVal Cesionar As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal Tip As Short, ByVal KontoPot As String, ByVal KontoObav As String, ByVal IsNew As Boolean, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCesije_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Firma and an Integer ID; returns a DataSet with no message output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Cesije_Print", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_PrintResponse")>  _
        Function Cesije_Print(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Cesije_Print", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_PrintResponse")>  _
        Function BeginCesije_Print(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCesije_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as Cesije_Print under a separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Cesije_Load", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_LoadResponse")>  _
        Function Cesije_Load(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Cesije_Load", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_LoadResponse")>  _
        Function BeginCesije_Load(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCesije_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' DatNalog is a String here, so the caller fixes its date format; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Cesije_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_KnjiziResponse")>  _
        Function Cesije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Cesije_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/Cesije_KnjiziResponse")>  _
        Function BeginCesije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCesije_Knjizi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same parameters as Cesije_Grid, with Godina_0AsAll passed through as an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompenzacije_Grid", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_GridResponse")>  _
        Function Kompenzacije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompenzacije_Grid", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_GridResponse")>  _
        Function BeginKompenzacije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompenzacije_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID and an Integer ID; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompenzacije_KnjizenjeGrid", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_KnjizenjeGridResponse")>  _
        Function Kompenzacije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompenzacije_KnjizenjeGrid", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_KnjizenjeGridResponse")>  _
        Function BeginKompenzacije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompenzacije_KnjizenjeGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Request-reply Sub like Cesije_Brisi; failures reach the caller as faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompenzacije_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_BrisiResponse")>  _
        Sub Kompenzacije_Brisi(ByVal Firma As String, ByVal ID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompenzacije_Brisi", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_BrisiResponse")>  _
        Function BeginKompenzacije_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndKompenzacije_Brisi(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Unlike Cesije_Load, carries sMessage ByRef alongside the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompenzacije_Load", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_LoadResponse")>  _
        Function Kompenzacije_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompenzacije_Load", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_LoadResponse")>  _
        Function BeginKompenzacije_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompenzacije_Load(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Partner string, isNew and sMessage; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompenzacije_PartnerRacuni", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_PartnerRacuniResponse")>  _
        Function Kompenzacije_PartnerRacuni(ByVal Firma As String, ByVal Partner As String, ByVal isNew As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompenzacije_PartnerRacuni", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_PartnerRacuniResponse")>  _
        Function BeginKompenzacije_PartnerRacuni(ByVal Firma As String, ByVal Partner As String, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompenzacije_PartnerRacuni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Niz1 and Niz2 carry lists as strings, together with a Decimal Iznos, a Date and IsNew;
        ''' returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompenzacije_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_SnimiResponse")>  _
        Function Kompenzacije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Partner As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal IsNew As Boolean, ByVal Napomena As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompenzacije_Snimi", ReplyAction:="http://tempuri.org/ICloudGK/Kompenzacije_SnimiResponse")>  _
        Function BeginKompenzacije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Partner As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal IsNew As Boolean, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompenzacije_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' The method name and its Action both read Kompanzacije_Print; the Action string must stay
        ''' exactly as the service declares it, or the call is rejected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Kompanzacije_Print", ReplyAction:="http://tempuri.org/ICloudGK/Kompanzacije_PrintResponse")>  _
        Function Kompanzacije_Print(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Kompanzacije_Print", ReplyAction:="http://tempuri.org/ICloudGK/Kompanzacije_PrintResponse")>  _
        Function BeginKompanzacije_Print(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKompanzacije_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The Action reads Komponezacije_Knjizi, and its exact spelling is what the service
        ''' dispatches on. DatNalog is again a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Komponezacije_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/Komponezacije_KnjiziResponse")>  _
        Function Komponezacije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Komponezacije_Knjizi", ReplyAction:="http://tempuri.org/ICloudGK/Komponezacije_KnjiziResponse")>  _
        Function BeginKomponezacije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKomponezacije_Knjizi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Protu is a Boolean here, while Report_NalogBlagajniIzvjestaj below takes Protu as an
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestaj", ReplyAction:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestajResponse")>  _
        Function Report_BlagajnickiIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Boolean) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestaj", ReplyAction:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestajResponse")>  _
        Function BeginReport_BlagajnickiIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_BlagajnickiIzvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Konto, a date range and three currency or unit strings; returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestajPeriod", ReplyAction:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestajPeriodResponse")>  _
        Function Report_BlagajnickiIzvjestajPeriod(ByVal Firma As String, ByVal Konto As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Protu As Boolean, ByVal ObrJedID As String, ByVal Valuta As String, ByVal DomVal As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestajPeriod", ReplyAction:="http://tempuri.org/ICloudGK/Report_BlagajnickiIzvjestajPeriodResponse")>  _
        Function BeginReport_BlagajnickiIzvjestajPeriod(ByVal Firma As String, ByVal Konto As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Protu As Boolean, ByVal ObrJedID As String, ByVal Valuta As String, ByVal DomVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_BlagajnickiIzvjestajPeriod(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same identifying inputs as Report_BlagajnickiIzvjestaj, but Protu is an Integer, so
        ''' Boolean values must be converted explicitly under Option Strict.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Report_NalogBlagajniIzvjestaj", ReplyAction:="http://tempuri.org/ICloudGK/Report_NalogBlagajniIzvjestajResponse")>  _
        Function Report_NalogBlagajniIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Report_NalogBlagajniIzvjestaj", ReplyAction:="http://tempuri.org/ICloudGK/Report_NalogBlagajniIzvjestajResponse")>  _
        Function BeginReport_NalogBlagajniIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_NalogBlagajniIzvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Godina and Mjesec as Integers plus a date range and isBezGenerickog; returns a DataSet
        ''' and sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Obrt_EPO", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_EPOResponse")>  _
        Function Obrt_EPO(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isBezGenerickog As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Obrt_EPO", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_EPOResponse")>  _
        Function BeginObrt_EPO(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isBezGenerickog As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrt_EPO(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Adds the Kontrola Boolean to the year, month and date range; Obrt_KP below has the
        ''' identical signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Obrt_KPR", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_KPRResponse")>  _
        Function Obrt_KPR(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Obrt_KPR", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_KPRResponse")>  _
        Function BeginObrt_KPR(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrt_KPR(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Parameter for parameter the same as Obrt_KPR; only the Action separates them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Obrt_KP", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_KPResponse")>  _
        Function Obrt_KP(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Obrt_KP", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_KPResponse")>  _
        Function BeginObrt_KP(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrt_KP(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Year, month and date range without any flag, plus sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/Obrt_PLDI", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_PLDIResponse")>  _
        Function Obrt_PLDI(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/Obrt_PLDI", ReplyAction:="http://tempuri.org/ICloudGK/Obrt_PLDIResponse")>  _
        Function BeginObrt_PLDI(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrt_PLDI(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Firma only; the KI_ operations below share this company key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Grid", ReplyAction:="http://tempuri.org/ICloudGK/KI_GridResponse")>  _
        Function KI_Grid(ByVal Firma As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Grid", ReplyAction:="http://tempuri.org/ICloudGK/KI_GridResponse")>  _
        Function BeginKI_Grid(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Naziv is the string key that also selects the item in KI_Delete, KI_Print and KI_Export.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Load", ReplyAction:="http://tempuri.org/ICloudGK/KI_LoadResponse")>  _
        Function KI_Load(ByVal Firma As String, ByVal Naziv As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Load", ReplyAction:="http://tempuri.org/ICloudGK/KI_LoadResponse")>  _
        Function BeginKI_Load(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends a DataSet and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Save", ReplyAction:="http://tempuri.org/ICloudGK/KI_SaveResponse")>  _
        Function KI_Save(ByVal Firma As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Save", ReplyAction:="http://tempuri.org/ICloudGK/KI_SaveResponse")>  _
        Function BeginKI_Save(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Save(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Naziv identifies the item; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Delete", ReplyAction:="http://tempuri.org/ICloudGK/KI_DeleteResponse")>  _
        Function KI_Delete(ByVal Firma As String, ByVal Naziv As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Delete", ReplyAction:="http://tempuri.org/ICloudGK/KI_DeleteResponse")>  _
        Function BeginKI_Delete(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Delete(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Naziv, a date range and two Booleans; KI_Print_Izvjestaj and KI_Print_Usporedba below
        ''' take exactly the same arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Print", ReplyAction:="http://tempuri.org/ICloudGK/KI_PrintResponse")>  _
        Function KI_Print(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Print", ReplyAction:="http://tempuri.org/ICloudGK/KI_PrintResponse")>  _
        Function BeginKI_Print(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as KI_Print under a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Print_Izvjestaj", ReplyAction:="http://tempuri.org/ICloudGK/KI_Print_IzvjestajResponse")>  _
        Function KI_Print_Izvjestaj(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Print_Izvjestaj", ReplyAction:="http://tempuri.org/ICloudGK/KI_Print_IzvjestajResponse")>  _
        Function BeginKI_Print_Izvjestaj(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Print_Izvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as KI_Print and KI_Print_Izvjestaj; the Action alone decides which service
        ''' code runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Print_Usporedba", ReplyAction:="http://tempuri.org/ICloudGK/KI_Print_UsporedbaResponse")>  _
        Function KI_Print_Usporedba(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Print_Usporedba", ReplyAction:="http://tempuri.org/ICloudGK/KI_Print_UsporedbaResponse")>  _
        Function BeginKI_Print_Usporedba(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Print_Usporedba(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Godina is an Integer; returns a byte array subject to the binding's reader quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKNalog_ExportXML", ReplyAction:="http://tempuri.org/ICloudGK/GKNalog_ExportXMLResponse")>  _
        Function GKNalog_ExportXML(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKNalog_ExportXML", ReplyAction:="http://tempuri.org/ICloudGK/GKNalog_ExportXMLResponse")>  _
        Function BeginGKNalog_ExportXML(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKNalog_ExportXML(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Firma and Naziv in, bytes out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/KI_Export", ReplyAction:="http://tempuri.org/ICloudGK/KI_ExportResponse")>  _
        Function KI_Export(ByVal Firma As String, ByVal Naziv As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/KI_Export", ReplyAction:="http://tempuri.org/ICloudGK/KI_ExportResponse")>  _
        Function BeginKI_Export(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKI_Export(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Sends a DataSet with two Booleans, saBrisanjem and ProsireniFormat; returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKNalog_ImportXML", ReplyAction:="http://tempuri.org/ICloudGK/GKNalog_ImportXMLResponse")>  _
        Function GKNalog_ImportXML(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean, ByVal ProsireniFormat As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKNalog_ImportXML", ReplyAction:="http://tempuri.org/ICloudGK/GKNalog_ImportXMLResponse")>  _
        Function BeginGKNalog_ImportXML(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean, ByVal ProsireniFormat As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGKNalog_ImportXML(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a Short, not a Boolean, so the reply can carry more than two states; DatNalog is
        ''' a Date here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudGK/GKNalog_ImportXML_ProvjeraPostojanja", ReplyAction:="http://tempuri.org/ICloudGK/GKNalog_ImportXML_ProvjeraPostojanjaResponse")>  _
        Function GKNalog_ImportXML_ProvjeraPostojanja(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As Short
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudGK/GKNalog_ImportXML_ProvjeraPostojanja", ReplyAction:="http://tempuri.org/ICloudGK/GKNalog_ImportXML_ProvjeraPostojanjaResponse")>  _
        Function BeginGKNalog_ImportXML_ProvjeraPostojanja(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Gives back the Short result; like every End method, it rethrows any fault from the
        ''' exchange.
        ''' </summary>
        Function EndGKNalog_ImportXML_ProvjeraPostojanja(ByVal result As System.IAsyncResult) As Short
        
    End Interface
    
End Namespace
